' Mirrors customer records from the Btrieve file CUSTOMER into the SQL Server tables Customers and
' CustomerHistory. ReadCustomerData is the entry point: "ALL" empties both tables through
' ClearCustomers and bulk-copies every record in batches, "NEW" reads the whole file into memory
' and reconciles it with the SQL table, and any other value reloads the one customer with that ID.
' LoadCustomerRow maps a Customers record onto a row, and when gbKeepHistory is set each customer
' also yields 42 history rows. ClearCustomers reports failure through the module field
' bClearFailed, and SetLastUpdateTime runs only when ReadCustomerData reaches its end without a
' failed bulk write.
Imports System.Data.DataTableExtensions
Imports System.Data.SqlClient


Public Module Routines_for_Customers

    ''' <summary>
    ''' Status codes compared with every Btrieve return value; GetCustomerIDForIndex declares its
    ''' own local copy that hides this one.
    ''' </summary>
    Dim oPublicDef As New PublicDefinitions.BtrieveStatus
    ''' <summary>
    ''' Set by ClearCustomers and read by ReadCustomerData straight after calling it, so a later
    ''' call overwrites the previous outcome.
    ''' </summary>
    Dim bClearFailed As Boolean

    ''' <summary>
    ''' Both clears share one Try, so if the customer clear fails the history clear is not
    ''' attempted. Errors are only logged; a reload stops after them.
    ''' </summary>
    Public Sub ClearCustomers()
        Dim taCustomers As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CustomersTableAdapter
        Dim taCustomersHistory As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CustomerHistoryTableAdapter

        ' Both adapters are pointed at gsConnectionString before any command runs.
        taCustomers.Connection.ConnectionString = gsConnectionString
        taCustomersHistory.Connection.ConnectionString = gsConnectionString


        Call StatusReporter.sbSetInfo("Clearing out tables ... ")
        bClearFailed = False
        Try
            taCustomers.ClearCustomers()
            taCustomersHistory.ClearCustomerHistory()

        Catch ex As Exception
            bClearFailed = True
            Call AddLineToLog("Error clearing customer tables. Error: " & ex.Message)
        End Try

        ' The connections are closed outside the Try, so they close whether or not a clear failed.
        taCustomers.Connection.Close()
        taCustomersHistory.Connection.Close()

        taCustomers = Nothing
        taCustomersHistory = Nothing

        Call StatusReporter.sbSetInfo(String.Empty)

    End Sub

    ''' <summary>
    ''' Returns the CustomerID whose numeric index equals CustomerIndex, or an empty string when
    ''' UpdateMirroredFile returns False, the open fails or no record matches.
    ''' </summary>
    Public Function GetCustomerIDForIndex(ByVal CustomerIndex As Integer) As String

        Dim oBtrv As New Btrieve
        Dim oCustomer As New Customers
        Dim oPublicDef As New PublicDefinitions.BtrieveStatus
        Dim iStatus As Short
        Dim sData As String = String.Empty
        Dim sFullFilename As String = String.Empty
        Dim sFilename As String

        iStatus = 0

        sFilename = "CUSTOMER"

        If Not (UpdateMirroredFile(sFilename)) Then Return String.Empty

        sFullFilename = BuildFullFilename(sFilename)

        iStatus = oBtrv.btOpen(sFullFilename, -2)

        If iStatus = oPublicDef.OK Then

            ' The record object is bound to the handle's ThreadIndex before the lookup, and its
            ' CustomerID is read only after btGetEqual returns OK.
            oCustomer.Initialize(oBtrv.ThreadIndex)

            ' The index goes into the key buffer and is matched by exact lookup on the
            ' Customers_Index key.
            oBtrv.SetKeyInt32(CustomerIndex, 0)

            iStatus = oBtrv.btGetEqual(Customers.CustomerKeys.Customers_Index, 0)

            If iStatus = oPublicDef.OK Then
                sData = oCustomer.CustomerID
            End If

        End If

        iStatus = oBtrv.btClose()

        oBtrv = Nothing
        oCustomer = Nothing

        Return sData

    End Function

    Public Sub ReadCustomerData(ByVal CustomerID As String)

        Dim oBtrv As Btrieve
        Dim oCustomers As Customers

        Dim taCustomers As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CustomersTableAdapter
        taCustomers.Connection.ConnectionString = gsConnectionString
        Dim tCustomers As MirroredDataDataSet.CustomersDataTable

        Dim taCustomersHistory As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CustomerHistoryTableAdapter
        taCustomersHistory.Connection.ConnectionString = gsConnectionString
        Dim tCustomersHistory As New MirroredDataDataSet.CustomerHistoryDataTable

        Dim rCustomers As MirroredDataDataSet.CustomersRow
        Dim rCustomersHistory As MirroredDataDataSet.CustomerHistoryRow

        Dim iStat As Short
        Dim bBulkInsert As Boolean = False
        Dim bCopyFailed As Boolean = False

        Dim sFullFilename As String = String.Empty
        Dim sFilename As String
        Dim bAddRecord As Boolean
        Dim sColumnName As String
        Dim iCtr As Integer = 0

        oBtrv = New Btrieve
        oCustomers = New Customers
        iStat = 0
        Dim iCounter As Integer = 0
        Dim iCtr2 As Integer = 0

        sFilename = "CUSTOMER"

        ' When UpdateMirroredFile returns False nothing is read and the last update time is not
        ' set.
        If Not (UpdateMirroredFile(sFilename)) Then Exit Sub

        sFullFilename = BuildFullFilename(sFilename)

        iStat = oBtrv.btOpen(sFullFilename, -2)

        If iStat <> oPublicDef.OK Then
            oBtrv = Nothing
            Call AddLineToLog("Error opening customer file: " & sFilename & " Error: " & iStat.ToString)
            Exit Sub
        End If

        oCustomers.Initialize(oBtrv.ThreadIndex)

        ' In the single-customer path rCustomers may later be replaced by the matching row already
        ' stored in SQL.
        tCustomers = New MirroredDataDataSet.CustomersDataTable
        rCustomers = tCustomers.NewCustomersRow

        Select Case CustomerID


            Case "ALL"


                ' An empty file returns EndOfFile here and exits without logging and before
                ' ClearCustomers, so the SQL tables keep their rows.
                iStat = oBtrv.btStepFirst(0)

                If iStat <> oPublicDef.OK Then

                    If iStat <> oPublicDef.EndOfFile Then
                        Call AddLineToLog("Error getting first customer. Error: " & iStat.ToString)
                    End If
                    iStat = oBtrv.btClose()
                    oBtrv = Nothing
                    oCustomers = Nothing

                    Exit Sub

                End If

                Call StatusReporter.sbSetInfo("Reloading customer tables ... ")

                ' The tables are emptied only after the first record has been read; if the clear
                ' fails the reload stops, with both tables possibly left partly cleared.
                ClearCustomers()
                If bClearFailed Then
                    iStat = oBtrv.btClose()
                    oBtrv = Nothing
                    oCustomers = Nothing
                    Exit Sub
                End If

                bAddRecord = True

                Call AddLineToLog("Reading " & oBtrv.NumberOfRecords & " Customer records. ")
                Call StatusReporter.sbSetInfo("Reading " & oBtrv.NumberOfRecords & " Customer records. ")

                ' The maximum is zero-based to match sbIncrementProgressBar(iCtr2 - 1): with 500
                ' records the maximum is 499 and the last record reports 499.
                Call StatusReporter.sbSetProgressBarMax(oBtrv.NumberOfRecords - 1)

            Case "NEW"

                ' NEW only positions on the first record here; the records are read in the
                ' bulk-insert branch below.
                iStat = oBtrv.btStepFirst(0)

                If iStat <> oPublicDef.OK Then

                    If iStat <> oPublicDef.EndOfFile Then
                        Call AddLineToLog("Error getting first customer in NEW. Error: " & iStat.ToString)
                    End If
                    iStat = oBtrv.btClose()
                    oBtrv = Nothing
                    oCustomers = Nothing

                    Exit Sub

                End If

            Case Else

                ' The key length passed is one more than the ID's length, e.g. 5 for "C100".
                oBtrv.SetKeyString(CustomerID & "", CShort(CustomerID.Length + 1), 0)
                iStat = oBtrv.btGetEqual(Customers.CustomerKeys.Customers_CustomerID, 0)

                If iStat <> oPublicDef.OK Then
                    oBtrv.btClose()
                    oBtrv = Nothing
                    oCustomers = Nothing
                    Call AddLineToLog("Unable to find customer ID : " & CustomerID & ".")
                    Exit Sub
                End If

                Call StatusReporter.sbSetInfo("Reloading Customer: " & CustomerID)
                Call AddLineToLog("Reloading Customer: " & CustomerID)
                bAddRecord = True
                ' If SQL already holds a row with this customer's index, rCustomers becomes that
                ' row and is updated in place; otherwise a new row is added.
                Try
                    tCustomers = taCustomers.GetCustomerByIDX(oCustomers.Index)
                    For Each rCustomers In tCustomers
                        bAddRecord = False
                        Exit For
                    Next

                Catch ex As Exception
                    Call AddLineToLog("Customer record deleted: " & CustomerID & ".")

                End Try

        End Select

        ' Only "NEW" takes the reconcile branch; "ALL" and a single ID share the streaming loop.
        bBulkInsert = CustomerID = "NEW"

        Select Case bBulkInsert

            Case False

                While iStat = oPublicDef.OK
                    Dim bStepped As Boolean = False

                    Try

                        ' A record that fails to load is logged and skipped; the step and the
                        ' batch write below still run.
                        Try
                        If bAddRecord Then rCustomers = tCustomers.NewCustomersRow

                        LoadCustomerRow(rCustomers, oCustomers)

                        If bAddRecord Then tCustomers.Rows.Add(rCustomers)
                        If gbKeepHistory Then
                            With oCustomers

                                ' For a single customer the stored history is deleted and the
                                ' table refilled from the adapter before fresh period rows are
                                ' appended; "ALL" skips this because ClearCustomers already
                                ' emptied the table.
                                If CustomerID <> "ALL" Then
                                    'Delete any old history records
                                    taCustomersHistory.DeleteCustomerHistoryByIndex(.Index)

                                    'Load old history records into table
                                    tCustomersHistory = taCustomersHistory.GetCustomerHistoryByCustomerIndex(.Index)
                                End If

                                ' Periods 0 to 41 give 42 history rows per customer, with Receipts
                                ' stored as Revenues, so a batch of 1000 customers holds 42,000
                                ' history rows.
                                For l_i As Short = 0 To 41
                                    rCustomersHistory = tCustomersHistory.NewCustomerHistoryRow

                                    rCustomersHistory.CustomerIndex = .Index
                                    rCustomersHistory.Period = l_i
                                    rCustomersHistory.Sales = .Sales(l_i)
                                    rCustomersHistory.Revenues = .Receipts(l_i)
                                    tCustomersHistory.Rows.Add(rCustomersHistory)
                                    iCtr += 1
                                Next
                            End With
                        End If
                        Catch exRow As Exception
                            Call AddLineToLog("Error Reading Customer Records: " & exRow.Message)
                        End Try

                        iCtr2 += 1

                        iCounter += 1

                        If CustomerID = "ALL" Then

                            Call StatusReporter.sbIncrementProgressBar(iCtr2 - 1)

                            ' The next record is read before the batch check, so the check can
                            ' tell whether this record was the last.
                            iStat = oBtrv.btStepNext(0)
                            bStepped = True

                            ' Writes to SQL Server every 1000 customers and once more when
                            ' reading stops. This keeps the in-memory tables to at most one batch.
                            If iStat <> oPublicDef.OK Or iCounter >= 1000 Then

                                iCounter = 0

                                ' Bulk Write

                                Dim tSqlConnection As New SqlClient.SqlConnection(gsConnectionString)
                                tSqlConnection.Open()

                                ' Use Bulk copy object to push datatable

                                Dim bcCustomerItems As SqlClient.SqlBulkCopy
                                bcCustomerItems = New SqlClient.SqlBulkCopy(tSqlConnection)
                                Try
                                bcCustomerItems.DestinationTableName = "Customers"

                                ' Columns are mapped by name, so every column of the DataTable
                                ' must exist under the same name in the SQL table.
                                For Each col As DataColumn In tCustomers.Columns
                                    sColumnName = col.ColumnName
                                    bcCustomerItems.ColumnMappings.Add(sColumnName, sColumnName)
                                Next col


                                bcCustomerItems.BulkCopyTimeout = 120
                                bcCustomerItems.WriteToServer(tCustomers)
                                ' The rows are cleared only when the end of the file has not been
                                ' reached.
                                If iStat <> oPublicDef.EndOfFile Then tCustomers.Clear()

                                ' Bulk Write - Customer History

                                If gbKeepHistory Then
                                    ' The mappings are cleared before the same SqlBulkCopy is
                                    ' reused, so the customer mappings do not carry over to the
                                    ' history table.
                                    bcCustomerItems.ColumnMappings.Clear()
                                    bcCustomerItems.DestinationTableName = "CustomerHistory"

                                    For Each col As DataColumn In tCustomersHistory.Columns
                                        sColumnName = col.ColumnName
                                        bcCustomerItems.ColumnMappings.Add(sColumnName, sColumnName)
                                    Next col

                                    bcCustomerItems.BulkCopyTimeout = 120
                                    bcCustomerItems.WriteToServer(tCustomersHistory)
                                    If iStat <> oPublicDef.EndOfFile Then tCustomersHistory.Clear()

                                End If

                                If iStat <> oPublicDef.EndOfFile Then tCustomers.Clear()

                                Finally
                                bcCustomerItems.Close()
                                tSqlConnection.Close()
                                End Try
                            End If
                        Else
                            ' A single customer is one pass; setting EndOfFile ends the loop and
                            ' also keeps the check after it from logging an error.
                            iStat = oPublicDef.EndOfFile
                        End If

                    Catch ex As Exception
                        Call AddLineToLog("Error Reading Customer Records: " & ex.Message)
                        ' A record that failed before the step is skipped, so the loop moves on.
                        ' A failure after it is the bulk write, and the last update time is then
                        ' not recorded.
                        If bStepped Then bCopyFailed = True
                        If Not bStepped Then
                            ' Stepping here keeps "ALL" moving past a record that failed before
                            ' its step; a single customer stops instead.
                            If CustomerID = "ALL" Then iStat = oBtrv.btStepNext(0) Else iStat = oPublicDef.EndOfFile
                        End If
                    End Try
                End While

                If iStat <> oPublicDef.EndOfFile Then Call AddLineToLog("Error Reading Customer Records: " & iStat.ToString)

                ' "ALL" rows were already written by the bulk copies; a single customer is saved
                ' through the adapters, which insert or update according to bAddRecord.
                If CustomerID = "ALL" Then
                    Call StatusReporter.sbClearProgressBar()
                    Call StatusReporter.sbSetInfo("Reading " & iCtr2 & " customer records.")
                Else
                    ' Separate Try blocks let the history save run even when the customer save
                    ' fails.
                    Try
                        taCustomers.Update(tCustomers)

                    Catch ex As Exception
                        Call AddLineToLog("Error saving customers: " & ex.Message)

                    End Try

                    If gbKeepHistory Then

                        Try
                            taCustomersHistory.Update(tCustomersHistory)
                        Catch ex As Exception
                            Call AddLineToLog("Error saving Customers History: " & ex.Message)
                        End Try

                    End If

                End If

            Case True

                'Retrieve all tables from database
                Dim tbCustomerYear As MirroredDataDataSet.CustomersDataTable
                Dim tbCustomerHistoryYear As MirroredDataDataSet.CustomerHistoryDataTable
                Dim rowCustomerYear As MirroredDataDataSet.CustomersRow
                Dim CustID As String = String.Empty

                Try

                    ' NEW holds the whole file in these two tables at once, with no batching.
                    tbCustomerYear = New MirroredDataDataSet.CustomersDataTable
                    tbCustomerHistoryYear = New MirroredDataDataSet.CustomerHistoryDataTable

                    While iStat = oPublicDef.OK

                        rowCustomerYear = tbCustomerYear.NewCustomersRow
                        LoadCustomerRow(rowCustomerYear, oCustomers)
                        tbCustomerYear.Rows.Add(rowCustomerYear)

                        If gbKeepHistory Then
                            With oCustomers

                                For l_i As Short = 0 To 41
                                    rCustomersHistory = tbCustomerHistoryYear.NewCustomerHistoryRow

                                    rCustomersHistory.CustomerIndex = .Index
                                    rCustomersHistory.Period = l_i
                                    rCustomersHistory.Sales = .Sales(l_i)
                                    rCustomersHistory.Revenues = .Receipts(l_i)
                                    tbCustomerHistoryYear.Rows.Add(rCustomersHistory)

                                Next
                            End With

                        End If

                        iStat = oBtrv.btStepNext(0)

                    End While

                    ' A read error ends this branch before any SQL change, and the last update
                    ' time is not set.
                    If iStat <> oPublicDef.EndOfFile Then
                        Call AddLineToLog("Error getting next customer record in YEAR. Error: " & iStat.ToString)
                        iStat = oBtrv.btClose()
                        taCustomers.Connection.Close()
                        taCustomersHistory.Connection.Close()
                        Exit Sub
                    End If

                    ' tCustomers was created empty at the top, so after this it holds exactly the
                    ' customers currently in SQL.
                    taCustomers.FillCustomers(tCustomers)

                    ' First pass: customers in SQL but no longer in the file are deleted from SQL
                    ' by ID, and their history by index.
                    For Each rCustomers In tCustomers.Rows

                        CustID = rCustomers.CustomerID

                        Application.DoEvents()

                        Dim dRows() As MirroredDataDataSet.CustomersRow

                        ' Single quotes are doubled for the Select filter, e.g. O'Neil becomes
                        ' 'O''Neil'.
                        dRows = tbCustomerYear.Select("CustomerID = '" & Replace(rCustomers.CustomerID, "'", "''") & "'")

                        If dRows.GetLength(0) = 0 Then
                            ' NOT FOUND
                            Call AddLineToLog("Customer deleted from the server. Deleting from Local DB: " & rCustomers.CustomerID)
                            taCustomers.DeleteCustomerByID(rCustomers.CustomerID)
                            Call AddLineToLog("Customer ID deleted from local DB. :" & rCustomers.CustomerID)

                            taCustomersHistory.DeleteCustomerHistoryByIndex(rCustomers.CustomerIndex)

                        End If
                    Next

                    ' Second pass: customers in the file but not in SQL are added to tCustomers,
                    ' with their history written at once; customers present in both keep their SQL
                    ' values.
                    For Each rowCustomerYear In tbCustomerYear.Rows

                        CustID = rowCustomerYear.CustomerID

                        Application.DoEvents()

                        Dim dRows() As MirroredDataDataSet.CustomersRow

                        dRows = tCustomers.Select("CustomerID = '" & Replace(rowCustomerYear.CustomerID, "'", "''") & "'")

                        If dRows.GetLength(0) = 0 Then
                            ' NOT FOUND
                            Call AddLineToLog("New Customer in PT. Adding Local: " & rowCustomerYear.CustomerID)
                            rCustomers = tCustomers.NewCustomersRow

                            CopyCustomerRow(rCustomers, rowCustomerYear)
                            tCustomers.Rows.Add(rCustomers)
                            If gbKeepHistory Then
                                Call AddLineToLog("Adding history for Customer ID: " & rowCustomerYear.CustomerID)
                                LoadCustomerHistoryRows(rowCustomerYear.CustomerIndex, tbCustomerHistoryYear, tCustomersHistory, taCustomersHistory)
                            End If
                        End If
                    Next

                    ' Only rows added by the second pass are inserted; rows loaded by
                    ' FillCustomers are unchanged and produce no commands.
                    taCustomers.Update(tCustomers)

                Catch ex As Exception
                    Call AddLineToLog("Error Bulk Updating customers.")
                    ' Any failure in this branch shows the last CustomerID handled and exits
                    ' without setting the last update time.
                    MessageBox.Show("Error Bulk Updating customers. " & vbCrLf & " Error: " & ex.Message & vbCrLf & "CustomerID: " & CustID, "Database Error")
                    iStat = oBtrv.btClose()
                    taCustomers.Connection.Close()
                    taCustomersHistory.Connection.Close()
                    Exit Sub
                End Try
        End Select

        iStat = oBtrv.btClose()
        oBtrv = Nothing
        oCustomers = Nothing
        taCustomers.Connection.Close()
        taCustomers = Nothing
        taCustomersHistory.Connection.Close()
        taCustomersHistory = Nothing
        Call StatusReporter.sbSetInfo(String.Empty)
        ' bCopyFailed is set only by a failed bulk write in "ALL"; the early exits above return
        ' before this line.
        If Not bCopyFailed Then Call SetLastUpdateTime(sFilename)

    End Sub

    ''' <summary>
    ''' Copies every source row whose CustomerIndex matches, e.g. filter "CustomerIndex = 17", into
    ''' the destination column by column and writes them with Update, which accepts the rows it
    ''' saves, so rows added by earlier calls on the same table are not inserted again.
    ''' </summary>
    Private Sub LoadCustomerHistoryRows(ByVal CustomerIndex As Integer, ByRef tDataSourceTable As MirroredDataDataSet.CustomerHistoryDataTable, ByRef tDestinationTable As MirroredDataDataSet.CustomerHistoryDataTable, ByRef taCustHistory As DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CustomerHistoryTableAdapter)

        Dim rowCustomerYear As MirroredDataDataSet.CustomerHistoryRow
        Dim rCustomersHistory As MirroredDataDataSet.CustomerHistoryRow
        Dim col As DataColumn

        For Each rowCustomerYear In tDataSourceTable.Select("CustomerIndex = " & CustomerIndex)

            rCustomersHistory = tDestinationTable.NewCustomerHistoryRow

            ' Columns are matched by Caption, which equals the column name unless a caption was
            ' set.
            For Each col In tDestinationTable.Columns
                rCustomersHistory(col.Caption) = rowCustomerYear(col.Caption)
            Next

            tDestinationTable.Rows.Add(rCustomersHistory)

        Next

        taCustHistory.Update(tDestinationTable)

    End Sub

    ''' <summary>
    ''' A new empty CustomersDataTable is used only as the column list; every column value is copied
    ''' from source to destination by caption.
    ''' </summary>
    Private Sub CopyCustomerRow(ByRef tDestinationTable As MirroredDataDataSet.CustomersRow, ByRef tSourceTable As MirroredDataDataSet.CustomersRow)
        Dim Temp As New MirroredDataDataSet.CustomersDataTable
        Dim col As DataColumn
        For Each col In Temp.Columns
            tDestinationTable.Item(col.Caption) = tSourceTable.Item(col.Caption)
        Next
    End Sub

    Public Sub LoadCustomerRow(ByVal dr As MirroredDataDataSet.CustomersRow, ByVal oCustomers As Customers)
        Dim CustomersRow As New MirroredDataDataSet.CustomersDataTable
        Dim iCtr2 As Short
        Dim sUnknown2 As String

        With oCustomers
            sUnknown2 = String.Empty
            ' The seven values Unknown2(1) to Unknown2(7) become one hex string joined by ", ",
            ' e.g. 10, 255, 0, 0, 0, 0, 1 gives "A, FF, 0, 0, 0, 0, 1".
            For iCtr2 = 1 To 7
                If iCtr2 <> 1 Then
                    sUnknown2 &= ", "
                End If

                sUnknown2 &= Hex(.Unknown2(iCtr2))
            Next

            dr.CustomerIndex = .Index
            dr.BillPresentment = .BillPresentment
            dr.CCExpirationDate = .CCExpirationDate
            dr.CCNumber = .CCNumber
            dr.ChargeFinanceCharges = .ChargeFinanceCharges
            dr.CODTerms = .CODTerms
            dr.Contact = .Contact
            dr.CreditLimit = .CreditLimit
            dr.CreditStatus = .CreditStatus
            dr.CurrentBalance = .CurrentBalance
            dr.CustomerAccountNumber = .CustomerAccountNumber
            dr.CustomerID = .CustomerID
            dr.CustomerSinceDate = .CustomerSinceDate
            dr.CustomerType = .CustomerType
            dr.CustomField1 = .CustomField(1)
            dr.CustomField2 = .CustomField(2)
            dr.CustomField3 = .CustomField(3)
            dr.CustomField4 = .CustomField(4)
            dr.CustomField5 = .CustomField(5)
            dr.DaysToPayInvoices = .DaysToPayInvoices
            dr.DiscountDays = .DiscountDays
            dr.DiscountPercent = .DiscountPercent
            dr.DueAtEndOfMonth = .DueAtEndOfMonth
            dr.DueOnDayOfNextMonth = .DueOnDayOfNextMonth
            dr.Email = .EMail
            dr.Fax = .Fax
            dr.FormOptionsBatchDeliveryMethod = .FormOptionsBatchDeliveryMethod
            dr.FormOptionsEmailSalesRep = .FormOptionsEmailSalesRep
            dr.FormOptionsReplaceItemIDWith = .FormOptionsReplaceItemIDWith
            dr.GLCashAccountID = .GLCashAccountID
            dr.GLCashAccountIndex = .GLCashAccountIndex
            dr.GLSalesAccountID = .GLSalesAccountID
            dr.GLSalesAccountIndex = .GLSalesAccountIndex
            dr.GUID = .GUID
            dr.Inactive = .Inactive
            dr.LastInvoiceDate = .LastInvoiceDate
            dr.LastInvoiceAmount = .LastInvoiceAmount
            dr.LastPaymentDate = .LastPaymentDate
            dr.LastPaymentAmount = .LastPaymentAmount
            dr.LastStatementDate = .LastStatementDate
            dr.NetDueDays = .NetDueDays
            dr.NumOfPaidInvoices = .NumOfPaidInvoices
            dr.OpenPONumber = .OpenPONumber
            dr.PaymentDefaultData = .PaymentDefaultData
            dr.PaymentMethod = .PaymentMethod
            dr.PrepaidTerms = .PrepaidTerms
            dr.PricingLevel = .PricingLevel
            dr.Prospect = .Prospect
            dr.ResaleNumber = .ResaleNumber
            dr.SalesRepID = .SalesRepID
            dr.SalesRepEmployeeIndex = .SalesRepEmployeeIndex
            dr.ShipVia = .ShipVia
            dr.ShipViaCode = .ShipViaCode
            dr.Telephone1 = .Telephone1
            dr.Telephone2 = .Telephone2
            dr.Unknown2 = sUnknown2
            dr.Unused1 = .Unused1
            dr.UseReceiptsWindowsSettingsNot = .UseReceiptWindowsSettingNot
            dr.UseStandardTerms = .UseStandardTerms
            dr.WebSite = .WebSite

            ' LastSavedAt and CreditStatusMsg are filled only when dProductVersion is 21 or more,
            ' with every "-00:00:00 " removed from LastSavedAt; below that both columns are left
            ' unset.
            If dProductVersion >= 21 Then
                dr.LastSavedAt = Replace(.LastSavedAt, "-00:00:00 ", String.Empty)
                dr.CreditStatusMsg = .CreditStatusMsg
            End If
        End With

    End Sub

End Module
