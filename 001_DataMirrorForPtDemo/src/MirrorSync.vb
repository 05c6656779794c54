' Copies default and setup records from Btrieve files into mirrored SQL Server tables.
' RefreshAllTables is the entry point: ClearDefaultTables empties every mirrored table, and then
' each Import method opens a file through the Btrieve wrapper. Each import positions on one record
' with SetKeyInt32 and btGetEqual, copies that record's fields into typed DataTables, and writes
' those tables to SQL with SqlBulkCopy. Every import except SyncPaymentMethods opens the same
' looked-up file name and tells its record apart only by the key value set before the read.
' SyncPaymentMethods instead walks every record of its own file with step calls and saves through
' the TableAdapter's Update. All SQL access goes through the shared Globals.SqlConString.
Imports System.Data.SqlClient

''' <summary>
''' The module keeps no fields of its own. Every adapter, file handle, record structure and
''' connection is a local created and released within one call, so the methods share only Globals
''' values and the SQL tables themselves.
''' </summary>
Module MirrorSync
    ''' <summary>
    ''' Builds one table adapter for each of the 23 mirrored tables, points each one at
    ''' Globals.SqlConString, and then calls that adapter's clear method. The set covers the tables
    ''' the six Import methods fill plus the payment methods table that SyncPaymentMethods fills, so
    ''' after a full run of this method every one of them is empty.
    ''' </summary>
    Public Sub ClearDefaultTables()
        'clears all mirrored sql tables before they are refilled
        Dim customerTa As New MirroredDataDataSetTableAdapters.Default_Customer_DataTableAdapter
        ' Each adapter gets Globals.SqlConString before any clear runs; otherwise the adapter
        ' would use whatever connection string it was created with instead of the configured
        ' mirror database.
        customerTa.Connection.ConnectionString = Globals.SqlConString
        ' The adapters declared here without New are constructed further down, still before the
        ' Try. Only the order of assignment differs from the others; every adapter is created and
        ' configured before the first clear call.
        Dim payrollLookupTa As MirroredDataDataSetTableAdapters.Default_Employee_Payroll_LookupTableAdapter
        Dim w2BoxesTa As MirroredDataDataSetTableAdapters.Default_Employee_W2_BoxesTableAdapter
        Dim w2FieldsTa As MirroredDataDataSetTableAdapters.Default_Employee_W2_FieldsTableAdapter
        Dim generalDataTa As MirroredDataDataSetTableAdapters.General_DataTableAdapter
        Dim generalData2Ta As MirroredDataDataSetTableAdapters.General_Data_2TableAdapter
        Dim batchPostingTa As MirroredDataDataSetTableAdapters.Batch_Posting_DataTableAdapter
        Dim periodsTa As MirroredDataDataSetTableAdapters.PeriodsTableAdapter
        Dim segmentsTa As MirroredDataDataSetTableAdapters.Account_SegmentsTableAdapter
        Dim inventoryTa As MirroredDataDataSetTableAdapters.Default_Inventory_DataTableAdapter
        Dim priceLevelsTa As MirroredDataDataSetTableAdapters.Default_Price_LevelsTableAdapter
        Dim taxTypesTa As New MirroredDataDataSetTableAdapters.Default_Item_Tax_TypesTableAdapter
        ' This adapter exposes its connection as ActiveConnection rather than Connection, so it is
        ' configured and later closed through that property, the same way ImportCustomerDefaults
        ' handles it.
        taxTypesTa.ActiveConnection.ConnectionString = Globals.SqlConString
        Dim shipMethodTa As MirroredDataDataSetTableAdapters.Default_Ship_MethodTableAdapter
        Dim glAccountsTa As MirroredDataDataSetTableAdapters.Default_GL_AccountsTableAdapter
        Dim jobTa As MirroredDataDataSetTableAdapters.Default_Job_DataTableAdapter
        Dim payMethodTa As New MirroredDataDataSetTableAdapters.Default_Pay_MethodTableAdapter
        payMethodTa.Connection.ConnectionString = Globals.SqlConString
        Dim statementTa As New MirroredDataDataSetTableAdapters.Default_Statement_DataTableAdapter
        statementTa.Connection.ConnectionString = Globals.SqlConString
        Dim vendorTa As New MirroredDataDataSetTableAdapters.Default_Vendor_DataTableAdapter
        vendorTa.Connection.ConnectionString = Globals.SqlConString
        Dim eeFieldsTa As New MirroredDataDataSetTableAdapters.Default_Employee_EE_FieldsTableAdapter
        eeFieldsTa.Connection.ConnectionString = Globals.SqlConString
        Dim erFieldsTa As New MirroredDataDataSetTableAdapters.Default_Employee_ER_FieldsTableAdapter
        erFieldsTa.Connection.ConnectionString = Globals.SqlConString
        Dim generalTa As New MirroredDataDataSetTableAdapters.Default_Employee_General_DataTableAdapter
        generalTa.Connection.ConnectionString = Globals.SqlConString
        Dim payLevelTa As New MirroredDataDataSetTableAdapters.Default_Employee_Pay_LevelTableAdapter
        payLevelTa.Connection.ConnectionString = Globals.SqlConString
        payrollLookupTa = New MirroredDataDataSetTableAdapters.Default_Employee_Payroll_LookupTableAdapter
        payrollLookupTa.Connection.ConnectionString = Globals.SqlConString
        w2BoxesTa = New MirroredDataDataSetTableAdapters.Default_Employee_W2_BoxesTableAdapter
        w2BoxesTa.Connection.ConnectionString = Globals.SqlConString
        w2FieldsTa = New MirroredDataDataSetTableAdapters.Default_Employee_W2_FieldsTableAdapter
        w2FieldsTa.Connection.ConnectionString = Globals.SqlConString
        generalDataTa = New MirroredDataDataSetTableAdapters.General_DataTableAdapter
        generalDataTa.Connection.ConnectionString = Globals.SqlConString
        generalData2Ta = New MirroredDataDataSetTableAdapters.General_Data_2TableAdapter
        generalData2Ta.Connection.ConnectionString = Globals.SqlConString
        batchPostingTa = New MirroredDataDataSetTableAdapters.Batch_Posting_DataTableAdapter
        batchPostingTa.Connection.ConnectionString = Globals.SqlConString
        periodsTa = New MirroredDataDataSetTableAdapters.PeriodsTableAdapter
        periodsTa.Connection.ConnectionString = Globals.SqlConString
        segmentsTa = New MirroredDataDataSetTableAdapters.Account_SegmentsTableAdapter
        segmentsTa.Connection.ConnectionString = Globals.SqlConString
        inventoryTa = New MirroredDataDataSetTableAdapters.Default_Inventory_DataTableAdapter
        inventoryTa.Connection.ConnectionString = Globals.SqlConString
        priceLevelsTa = New MirroredDataDataSetTableAdapters.Default_Price_LevelsTableAdapter
        priceLevelsTa.Connection.ConnectionString = Globals.SqlConString
        shipMethodTa = New MirroredDataDataSetTableAdapters.Default_Ship_MethodTableAdapter
        shipMethodTa.Connection.ConnectionString = Globals.SqlConString
        glAccountsTa = New MirroredDataDataSetTableAdapters.Default_GL_AccountsTableAdapter
        glAccountsTa.Connection.ConnectionString = Globals.SqlConString
        jobTa = New MirroredDataDataSetTableAdapters.Default_Job_DataTableAdapter
        jobTa.Connection.ConnectionString = Globals.SqlConString
        ' This adapter belongs to the second dataset, ds_4MirroredData2, which SyncPaymentMethods
        ' also uses. Its table is cleared whatever Globals.Version is, while RefreshAllTables
        ' refills it only at version 21 or later.
        Dim paymentMethodsTa As New ds_4MirroredData2TableAdapters.PaymentMethodsTableAdapter
        paymentMethodsTa.Connection.ConnectionString = Globals.SqlConString

        ' Puts a wait message from the string lookup on the status display before the clears
        ' start. The call with an empty string after the Try is its counterpart, and it is reached
        ' only when the clears finish without an exception.
        StatusReporter.ClearWaitAndAddLine(StringLookup.GetString(676678142))

        Try
            ' All clears share one Try. The first one that throws skips every clear after it, the
            ' message is logged, and the exception is passed on, so the caller does not go on
            ' with tables that kept their rows.
            customerTa.ClearDefaultCustomerData()
            taxTypesTa.ClearDefaultItemTaxTypes()
            payMethodTa.ClearDefaultPayMethod()
            statementTa.ClearDefaultStatementData()
            vendorTa.ClearDefaultVendorData()
            eeFieldsTa.ClearDefaultEmployeeEEFields()
            erFieldsTa.ClearDefaultEmployeeERFields()
            generalTa.ClearDefaultEmployeeGeneralData()
            payLevelTa.ClearDefaultEmployeePayLevel()
            payrollLookupTa.ClearDefaultEmployeePayrollLookup()
            w2BoxesTa.ClearDefaultEmployeeW2Boxes()
            w2FieldsTa.ClearDefaultEmployeeW2Fields()
            generalDataTa.ClearGeneralData()
            generalData2Ta.ClearGeneralData2()
            batchPostingTa.ClearBatchPostingData()
            periodsTa.ClearPeriods()
            segmentsTa.ClearAccountSegments()
            inventoryTa.ClearDefaultInventoryData()
            priceLevelsTa.ClearDefaultPriceLevels()
            shipMethodTa.ClearDefaultShipMethod()
            glAccountsTa.ClearDefaultGLAccounts()
            jobTa.ClearDefaultJobData()
            paymentMethodsTa.ClearPaymentMethods()
        Catch ex As Exception
            ' The looked-up text is a prefix for the exception message in the log. A bare Throw
            ' rethrows the same exception object with its original stack, so the caller sees which
            ' clear failed.
            AppFunctions.AddLineToLog(StringLookup.GetString(676678042) & ex.Message)
            Throw
        Finally
        ' These closes sit in the Finally, so they run whether or not every clear succeeded.
        customerTa.Connection.Close()
        ' Closed through ActiveConnection because that is the property this adapter was configured
        ' through above.
        taxTypesTa.ActiveConnection.Close()
        payMethodTa.Connection.Close()
        statementTa.Connection.Close()
        vendorTa.Connection.Close()
        eeFieldsTa.Connection.Close()
        erFieldsTa.Connection.Close()
        generalTa.Connection.Close()
        payLevelTa.Connection.Close()
        payrollLookupTa.Connection.Close()
        w2BoxesTa.Connection.Close()
        w2FieldsTa.Connection.Close()
        generalDataTa.Connection.Close()
        generalData2Ta.Connection.Close()
        batchPostingTa.Connection.Close()
        periodsTa.Connection.Close()
        segmentsTa.Connection.Close()
        inventoryTa.Connection.Close()
        priceLevelsTa.Connection.Close()
        shipMethodTa.Connection.Close()
        glAccountsTa.Connection.Close()
        jobTa.Connection.Close()
        paymentMethodsTa.Connection.Close()
        ' The connections are already closed by this point; dropping the references only ends this
        ' method's hold on the adapter objects.
        customerTa = Nothing
        taxTypesTa = Nothing
        payMethodTa = Nothing
        statementTa = Nothing
        vendorTa = Nothing
        eeFieldsTa = Nothing
        erFieldsTa = Nothing
        generalTa = Nothing
        payLevelTa = Nothing
        payrollLookupTa = Nothing
        w2BoxesTa = Nothing
        w2FieldsTa = Nothing
        generalDataTa = Nothing
        generalData2Ta = Nothing
        batchPostingTa = Nothing
        periodsTa = Nothing
        segmentsTa = Nothing
        inventoryTa = Nothing
        priceLevelsTa = Nothing
        shipMethodTa = Nothing
        glAccountsTa = Nothing
        jobTa = Nothing
        paymentMethodsTa = Nothing
        End Try

        ' Runs only when every clear succeeded, because the Catch above rethrows and leaves the
        ' method through the Finally.
        StatusReporter.ClearWaitAndAddLine("")
    End Sub

    ''' <summary>
    ''' ClearDefaultTables has to run before the imports because each import resends the rows its
    ''' Fill loaded. A failed clear is logged and passed on, so the imports below do not run.
    ''' </summary>
    Public Sub RefreshAllTables()
        'clears the mirrored tables and refills them all
        ClearDefaultTables()
        ' An exception thrown by any import stops this chain and skips the imports after it. A
        ' failed Btrieve open or read inside an import is only logged, and that import returns or
        ' goes on normally, so the next import still runs.
        ImportCustomerDefaults()
        ImportVendorDefaults()
        ImportEmployeeData()
        ImportGeneralData()
        ImportInventoryDefaults()
        ImportJobDefaults()
        'only run this if version is PT21 or greater
        If Globals.Version >= 21 Then
            SyncPaymentMethods()
        End If
        StatusReporter.ClearWaitAndAddLine("")
    End Sub

    ''' <summary>
    ''' Reads every record of the payment methods file rather than one default record, appends each
    ''' record as a row, and saves through the TableAdapter. With the usual DataAdapter behaviour of
    ''' accepting changes during a fill, the rows loaded by FillPmtMethods are unchanged, so Update
    ''' sends inserts only for the rows added in the loop. When called on its own, without a prior
    ''' clear, the existing SQL rows are therefore kept and not written again.
    ''' </summary>
    Public Sub SyncPaymentMethods()
        'this module uploads the payment methods data to sql
        Dim bt As Btrieve
        Dim status As Short
        Dim pmrow As ds_4MirroredData2.PaymentMethodsRow
        Dim filename As String
        Dim ta As New ds_4MirroredData2TableAdapters.PaymentMethodsTableAdapter
        ta.Connection.ConnectionString = Globals.SqlConString
        bt = New Btrieve
        Dim v As ds_4MirroredData2.PaymentMethodsDataTable
        Dim pmkey As PublicDefinitions.BtrieveStatus
        Dim filepath As String
        Dim pmr As New PaymentMethods
        pmkey = New PublicDefinitions.BtrieveStatus
        status = 0
        filepath = ""
        ' The looked-up file name is used four times below: for the update check, to build the
        ' path, in the status line, and in the open-failure log entry.
        filename = StringLookup.GetString(676561176)

        ' When UpdateMirroredFile returns False the method leaves before opening the file or
        ' touching SQL. After RefreshAllTables that leaves the payment methods table empty.
        If AppFunctions.UpdateMirroredFile(filename) = False Then
            Exit Sub
        End If

        ' The folder depends on Globals.ThisMachineIsNotLive: GlobalPath is used when it is True
        ' and GlobalDrivePath otherwise. The same looked-up subfolder text and the file name
        ' follow in both cases.
        If Globals.ThisMachineIsNotLive Then
            filepath = Globals.GlobalPath & StringLookup.GetString(676564225) & filename
        Else
            filepath = Globals.GlobalDrivePath & StringLookup.GetString(676564225) & filename
        End If

        ' Any open status other than OK drops the handle, logs the file name with the status
        ' number, and returns without reading anything or writing to SQL.
        status = bt.btOpen(filepath, -2)
        If status <> pmkey.OK Then
            bt = Nothing
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & filename & StringLookup.GetString(676529287) & status)
            Exit Sub
        End If

        'prepare to populate record structure with data obtained from the file
        pmr.Initialize(bt.ThreadIndex)
        ' pmr was just bound to bt's ThreadIndex. The loop reads pmr's properties right after each
        ' step call, and relies on that binding to see the record the step has just reached.
        StatusReporter.ClearWaitAndAddLine(StringLookup.GetString(676529512) & filename)
        ' v is a fresh, empty table. The fill below loads the SQL rows into it, and the loop then
        ' appends the file records after them.
        v = New ds_4MirroredData2.PaymentMethodsDataTable

        'fill the record structure with the record read from the file
        bt.SetKeyInt32(1, 0)
        ' This keyed read does not decide whether rows are built, because its status is
        ' overwritten by btStepFirst on the first pass of the loop below.
        status = bt.btGetEqual(0, 0)

        'fill the database table with the existing rows
        ta.FillPmtMethods(v)
        'cycle through the records until all have been loaded
        Dim firstrecord As Boolean = True
        ' The first pass steps to the first record and later passes step to the next one. Each OK
        ' status adds one row, and EndOfFile ends the loop. Any other status is
        ' logged and also ends the loop.
        Do
            If firstrecord Then
                status = bt.btStepFirst(0)
                firstrecord = False
            Else
                status = bt.btStepNext(0)
            End If
            ' pmr describes a valid record only after a successful step, so rows are built in this
            ' branch alone.
            If status = pmkey.OK Then
                With pmr
                    ' The row is created from v so it carries v's columns. It joins the table only
                    ' at Rows.Add, and until the Update below it exists only in memory.
                    pmrow = v.NewPaymentMethodsRow

                    pmrow.RecordNumber = .RecordNumber
                    pmrow.PaymentMethodKey = .PaymentMethodKey
                    pmrow.AreaKey = .AreaKey
                    pmrow.PaymentMethodIndex = .PaymentMethodIndex
                    pmrow.PaymentMethodDesc = .PaymentMethodDesc
                    pmrow.LastUpdateCounter = .LastUpdateCounter
                    v.Rows.Add(pmrow)
                End With
            ElseIf status = pmkey.EndOfFile Then
                Exit Do
            Else
                ' The log entry carries the unexpected status number. Rows added before that
                ' status stay in v and are still saved by the Update below, so a partial read
                ' still produces a partial save.
                AppFunctions.AddLineToLog(StringLookup.GetString(676678071) & status.ToString)
                Exit Do
            End If
        Loop
        'now we will update the dataset with the new rows in a batch
        ta.Update(v)
        ' The Btrieve file is closed only after the SQL save has returned.
        status = bt.btClose()
        bt = Nothing
        pmr = Nothing
        ta.Connection.Close()
    End Sub

    ''' <summary>
    ''' Reads the single default record stored under key value 1 and spreads it over four tables:
    ''' one customer row, one row per item tax type, ten pay method rows and one statement row.
    ''' Three of the tables are first filled with the rows already in SQL, the new rows are
    ''' appended, and every table is then bulk copied in full. The last update time is recorded only
    ''' after all four copies succeed.
    ''' </summary>
    Public Sub ImportCustomerDefaults()
        'refill the Default_Customer_Data, Default_Item_Tax_Types, Default_Pay_Method and Default_Statement_Data tables
        Dim dcr As MirroredDataDataSet.Default_Customer_DataRow
        Dim sdr As MirroredDataDataSet.Default_Statement_DataRow
        Dim bt As Btrieve
        Dim status As Short
        Dim st As MirroredDataDataSet.Default_Customer_DataDataTable
        Dim ditt As MirroredDataDataSet.Default_Item_Tax_TypesDataTable
        Dim dpmt As MirroredDataDataSet.Default_Pay_MethodDataTable
        Dim filename As String
        Dim tr As MirroredDataDataSet.Default_Item_Tax_TypesRow
        Dim dsdt As MirroredDataDataSet.Default_Statement_DataDataTable
        Dim ta As New MirroredDataDataSetTableAdapters.Default_Customer_DataTableAdapter
        ta.Connection.ConnectionString = Globals.SqlConString
        Dim tta As New MirroredDataDataSetTableAdapters.Default_Item_Tax_TypesTableAdapter
        tta.ActiveConnection.ConnectionString = Globals.SqlConString
        Dim pta As New MirroredDataDataSetTableAdapters.Default_Pay_MethodTableAdapter
        pta.Connection.ConnectionString = Globals.SqlConString
        Dim fr As MirroredDataDataSet.Default_Pay_MethodRow
        Dim filepath As String
        Dim dr As DefaultCustomerData
        Dim statusCodes As PublicDefinitions.BtrieveStatus
        Dim sta As New MirroredDataDataSetTableAdapters.Default_Statement_DataTableAdapter
        sta.Connection.ConnectionString = Globals.SqlConString
        bt = New Btrieve
        dr = New DefaultCustomerData
        statusCodes = New PublicDefinitions.BtrieveStatus
        status = 0
        filepath = ""
        ' The other default imports look up this same file name; this method differs only in
        ' reading the record under key value 1.
        filename = StringLookup.GetString(676561270)

        ' UpdateMirroredFile is paired with SetLastUpdateTime at the end of the method, using the
        ' same file name. When it returns False, the method returns before opening anything.
        If AppFunctions.UpdateMirroredFile(filename) = False Then
            Exit Sub
        End If

        If Globals.ThisMachineIsNotLive Then
            filepath = Globals.GlobalPath & StringLookup.GetString(676564225) & filename
        Else
            filepath = Globals.GlobalDrivePath & StringLookup.GetString(676564225) & filename
        End If

        ' When the open fails, the handle is dropped and the file name and status are logged. The
        ' method then returns before any table is built or any SQL connection is opened.
        status = bt.btOpen(filepath, -2)
        If status <> statusCodes.OK Then
            bt = Nothing
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & filename & StringLookup.GetString(676529287) & status)
            Exit Sub
        End If

        'prepare to populate record structure with data obtained from the file
        dr.Initialize(bt.ThreadIndex)

        ' One message goes to the status display and one to the log. Both come from the string
        ' lookup and are written before any reading starts.
        StatusReporter.ClearWaitAndAddLine(StringLookup.GetString(676678260))
        AppFunctions.AddLineToLog(StringLookup.GetString(676678152))

        ' All four tables start empty. Only the first three are filled from SQL below; dsdt never
        ' is.
        st = New MirroredDataDataSet.Default_Customer_DataDataTable
        ditt = New MirroredDataDataSet.Default_Item_Tax_TypesDataTable
        dpmt = New MirroredDataDataSet.Default_Pay_MethodDataTable
        dsdt = New MirroredDataDataSet.Default_Statement_DataDataTable

        'fill the record structure with the record read from the file
        bt.SetKeyInt32(1, 0)
        ' Positions on the record whose key was set to 1. dr holds that record's fields because it
        ' was initialized with this handle's ThreadIndex.
        status = bt.btGetEqual(0, 0)

        'get all existing records in the datasets
        ta.FillDefaultCustomerData(st)
        ' The statement adapter has no fill call here, so dsdt sent to SQL holds at most the one
        ' row built below, while the other three tables carry their filled rows as well.
        tta.FillDefaultItemTaxTypes(ditt)
        pta.FillDefaultPayMethod(dpmt)

        ' When the read fails, nothing is added and the status is logged. The bulk copy below
        ' still runs and writes back only what the fills returned, which after ClearDefaultTables
        ' is nothing.
        If status = statusCodes.OK Then
            'create the new data row that will be appended to the dataset
            With dr
                dcr = st.NewDefault_Customer_DataRow

                'the data is transferred one datum at a time from the file structure
                'into the datarow, which is then added to the table with addrow
                dcr.Index = .Index
                dcr.Account_Nbr = .Account_Nbr
                dcr.AgeByDueDate = .AgeByDueDate
                ' The record's array properties are used with indexes starting at 1 here:
                ' AgingDays(1) to AgingDays(4) become AgingDays1 to AgingDays4, and the custom
                ' field arrays run from 1 to 5.
                dcr.AgingDays1 = .AgingDays(1)
                dcr.AgingDays2 = .AgingDays(2)
                dcr.AgingDays3 = .AgingDays(3)
                dcr.AgingDays4 = .AgingDays(4)
                dcr.AgingHeading1 = .AgingHeading(1)
                dcr.AgingHeading2 = .AgingHeading(2)
                dcr.AgingHeading3 = .AgingHeading(3)
                dcr.AgingHeading4 = .AgingHeading(4)
                dcr.ARAccountIndex = .ARAccountIndex
                dcr.AssignDepositTicketIDs = .AssignDepositTicketIDs
                dcr.CashAccountIndex = .CashAccountIndex
                dcr.ChargeFinanceCharges = .ChargeFinanceCharges
                dcr.COD = .COD
                dcr.CreditLimit = .CreditLimit
                dcr.CreditStatus = .CreditStatus
                dcr.CustomFieldEnabled1 = .CustomFieldEnabled(1)
                dcr.CustomFieldEnabled2 = .CustomFieldEnabled(2)
                dcr.CustomFieldEnabled3 = .CustomFieldEnabled(3)
                dcr.CustomFieldEnabled4 = .CustomFieldEnabled(4)
                dcr.CustomFieldEnabled5 = .CustomFieldEnabled(5)
                dcr.CustomFieldLabel1 = .CustomFieldLabel(1)
                dcr.CustomFieldLabel2 = .CustomFieldLabel(2)
                dcr.CustomFieldLabel3 = .CustomFieldLabel(3)
                dcr.CustomFieldLabel4 = .CustomFieldLabel(4)
                dcr.CustomFieldLabel5 = .CustomFieldLabel(5)
                dcr.DefaultPayMethod = .DefaultPayMethod
                dcr.DefPrtStatementType = .DefPrtStatementType
                dcr.DepositDateOptions = .DepositDateOptions
                dcr.DiscountDays = .DiscountDays
                dcr.DiscountGLAccountIndex = .DiscountGLAccountIndex
                dcr.DiscountPercent = .DiscountPercent
                dcr.DueAtEndofMonth = .DueAtEndOfMonth
                dcr.DueOnDayOfNextMonth = .DueOnDayOfNextMonth
                dcr.FCAnnualInterestRate = .FCAnnualInterestRate
                dcr.FCAppearsAs = .FCAppearsAs
                dcr.FCChargeInterest = .FCChargeInterest
                dcr.FCDays = .FCDays
                dcr.FCGLAccountIndex = .FCGLAccountIndex
                dcr.FCInterestAbove = .FCInterestAbove
                dcr.FCMinimum = .FCMinimum
                dcr.FCOverdueLimit = .FCOverdueLimit
                dcr.GLSalesAccountIndex = .GLSalesAccountIndex
                dcr.GUID = .GUID
                dcr.LastAccountUsed = .LastAccountUsed
                dcr.LastUpdateCounter = .LastUpdateCounter
                dcr.Merchant_ID = .Merchant_ID
                dcr.Merchant_TID = .Merchant_TID
                dcr.MerchantId = .MerchantID
                dcr.MerchantIdLength = .MerchantIdLength
                dcr.MerchantKey = .MerchantKey
                dcr.MerchantKeyLength = .MerchantKeyLength
                dcr.MerchantKmsKeyId = .MerchantKmsKeyId
                dcr.NetDueDays = .NetDueDays
                dcr.NextCCM = .NextCCM
                dcr.NextEmailCCM = .NextEmailCCM
                dcr.NextEmailInvoice = .NextEmailInvoice
                dcr.NextEmailQuote = .NextEmailQuote
                dcr.NextInvoiceNumber = .NextInvoiceNumber
                dcr.NextProposal = .NextProposal
                dcr.NextQuoteNumber = .NextQuoteNumber
                dcr.NextSONumber = .NextSONumber
                dcr.NLabels = .NLabels
                dcr.Prepaid = .Prepaid
                dcr.TaxAccountIndex = .TaxAccountIndex
                dcr.UserIdToMerchant = .UserIdToMerchant
                dcr.UserPswToMerchant = .UserPswToMerchant
                ' Below version 21 CreditStatusMsg is not set on the row at all, so the column
                ' keeps whatever the new row starts with.
                If Globals.Version >= 21 Then dcr.CreditStatusMsg = .CreditStatusMsg

                'with the data row fully loaded, it can be added to the datatable
                st.Rows.Add(dcr)

                'now, lets do that same thing for the default item tax type table
                Dim x As Short
                'the number of lines in the tax type data depends on the release level
                Dim ln As Short = 27
                ' Example: for Version 12 ln becomes 26 and the loop below adds rows 1 to 26; for
                ' Version 13 or later it adds rows 1 to 27.
                If Globals.Version < 13 Then ln = 26

                ' x serves as both the row Index and the position in the record's tax type arrays,
                ' so row n holds description n and taxable flag n.
                For x = 1 To ln
                    tr = ditt.NewDefault_Item_Tax_TypesRow
                    tr.Index = x
                    tr.Description = .ItemTaxTypeDescription(x)
                    tr.Taxable = .ItemTaxTypeTaxable(x)
                    ditt.Rows.Add(tr)
                Next

                'now, lets set up the payment methods table
                Dim t As Short
                ' Exactly ten pay method rows are built, with Index 1 to 10 matching
                ' PaymentMethod(1) to PaymentMethod(10).
                For t = 1 To 10
                    fr = dpmt.NewDefault_Pay_MethodRow
                    fr.Index = t
                    fr.Description = .PaymentMethod(t)
                    dpmt.Rows.Add(fr)
                Next

                ' The statement row comes from the same customer default record. Its dunning
                ' arrays are read with indexes 1 to 4.
                sdr = dsdt.NewDefault_Statement_DataRow
                'since the statement data table has only one row, the index is always 1
                sdr.Index = 1
                sdr.DunningDays1 = .DunningDays(1)
                sdr.DunningDays2 = .DunningDays(2)
                sdr.DunningDays3 = .DunningDays(3)
                sdr.DunningDays4 = .DunningDays(4)
                sdr.DunningMessage1 = .DunningMessage(1)
                sdr.DunningMessage2 = .DunningMessage(2)
                sdr.DunningMessage3 = .DunningMessage(3)
                sdr.DunningMessage4 = .DunningMessage(4)
                sdr.FCWarningMessage = .FCWarningMessage
                sdr.PrintAddress = .PrintAddress
                sdr.PrintAnyActivity = .PrintAnyActivity
                sdr.PrintBalancesAtLeast = .PrintBalancesAtLeast
                sdr.PrintFCWarning = .PrintFCWarning
                sdr.PrintInvoicesAtLeast = .PrintInvoicesAtLeast
                sdr.PrintMinimumBalance = .PrintMinimumBalance
                sdr.PrintNegativeBalance = .PrintNegativeBalance
                sdr.PrintNegativeBalanceChar = .PrintNegativeBalanceChar
                sdr.PrintOverdueDays = .PrintOverdueDays
                sdr.PrintZeroBalance = .PrintZeroBalance
                sdr.PrintZeroBalanceChar = .PrintZeroBalanceChar
                dsdt.Rows.Add(sdr)
            End With
        Else
            ' The log entry carries the read status. In this case no rows are added to any of the
            ' four tables.
            AppFunctions.AddLineToLog(StringLookup.GetString(676678195) & status.ToString)
        End If

        'the datatables are now loaded.  we need to update the sql database with the new data
        'we will use the sqlbulkcopy service, rather than poll each row with the tableadapter
        Dim sc As New SqlConnection(Globals.SqlConString)
        ' The connection is opened here, and the bulk copy below writes through it for all four
        ' tables.
        sc.Open()

        ' The bulk copy writes through the opened sc.
        Dim bc As New SqlBulkCopy(sc)
        Try

        ' Each destination table name comes from the string lookup. Every DataTable column is
        ' mapped to the destination column of the same name, so the column order in SQL does not
        ' have to match. WriteToServer with a DataTable sends every row in it, including the rows
        ' that came from the fill.
        bc.DestinationTableName = StringLookup.GetString(676678393)
        Dim col As DataColumn
        For Each col In st.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(st)
        ' The mappings are cleared because bc is reused for the next table. Mappings left over
        ' from this table would name columns of the wrong table.
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678375)
        For Each col In ditt.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(ditt)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678278)
        For Each col In dpmt.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(dpmt)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678305)
        For Each col In dsdt.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(dsdt)

        Finally
        ' The Finally closes the bulk copy, the connection, the Btrieve file and the four adapter
        ' connections whether or not one of the copies threw.
        bc.Close()
        sc.Close()

        status = bt.btClose
        bt = Nothing
        dr = Nothing
        ta.Connection.Close()
        tta.ActiveConnection.Close()
        pta.Connection.Close()
        sta.Connection.Close()
        End Try
        ' This line is reached only when every bulk copy succeeded, because an exception leaves
        ' through the Finally and skips it. A failed copy therefore does not record an update time
        ' for this file.
        AppFunctions.SetLastUpdateTime(filename)
    End Sub

    ''' <summary>
    ''' Follows the same pattern as ImportCustomerDefaults for the record under key value 2,
    ''' producing one Default_Vendor_Data row on top of the filled rows. It does not call
    ''' UpdateMirroredFile first or SetLastUpdateTime afterwards, so it reads the file on every run.
    ''' </summary>
    Public Sub ImportVendorDefaults()
        'refill the Default_Vendor_Data table
        Dim drv As MirroredDataDataSet.Default_Vendor_DataRow
        Dim bt As Btrieve
        Dim drvt As MirroredDataDataSet.Default_Vendor_DataDataTable
        Dim status As Short
        Dim ta As New MirroredDataDataSetTableAdapters.Default_Vendor_DataTableAdapter
        ta.Connection.ConnectionString = Globals.SqlConString
        bt = New Btrieve
        Dim filepath As String
        Dim filename As String
        Dim dv As New DefaultVendorData
        Dim statusCodes As New PublicDefinitions.BtrieveStatus
        status = 0
        filepath = ""
        ' This is the same looked-up file name as the customer import, and the vendor record is
        ' told apart only by key value 2 below.
        filename = StringLookup.GetString(676561270)

        If Globals.ThisMachineIsNotLive Then
            filepath = Globals.GlobalPath & StringLookup.GetString(676564225) & filename
        Else
            filepath = Globals.GlobalDrivePath & StringLookup.GetString(676564225) & filename
        End If

        status = bt.btOpen(filepath, -2)
        ' When the open fails, the handle is dropped, the status is logged and the method returns
        ' before any DataTable or SQL connection exists.
        If status <> statusCodes.OK Then
            bt = Nothing
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & filename & StringLookup.GetString(676529287) & status)
            Exit Sub
        End If
        'prepare to populate record structure with data obtained from the file
        dv.Initialize(bt.ThreadIndex)

        drvt = New MirroredDataDataSet.Default_Vendor_DataDataTable

        'fill the record structure with the record read from the file
        bt.SetKeyInt32(2, 0)
        ' Reads the record whose key was set to 2. dv holds its fields because it was initialized
        ' with this handle's ThreadIndex.
        status = bt.btGetEqual(0, 0)
        'get all existing records in the dataset
        ta.FillDefaultVendorData(drvt)
        ' When the read fails, the status is logged and drvt keeps only the filled rows, which the
        ' bulk copy still writes back.
        If status = statusCodes.OK Then
            'create the new data row that will be appended to the dataset
            With dv
                drv = drvt.NewDefault_Vendor_DataRow

                drv.Index = .Index
                drv.AgeByDueDate = .AgeByDueDate
                drv.AgingDays1 = .AgingDays(1)
                drv.AgingDays2 = .AgingDays(2)
                drv.AgingDays3 = .AgingDays(3)
                drv.AgingDays4 = .AgingDays(4)
                drv.AgingHeading1 = .AgingHeading(1)
                drv.AgingHeading2 = .AgingHeading(2)
                drv.AgingHeading3 = .AgingHeading(3)
                drv.AgingHeading4 = .AgingHeading(4)
                drv.APAccountIndex = .APAccountIndex
                drv.CashAccountIndex = .CashAccountIndex
                drv.COD = .COD
                drv.CreditLimit = .CreditLimit
                drv.CustomFieldLabel1 = .CustomFieldLabel(1)
                drv.CustomFieldLabel2 = .CustomFieldLabel(2)
                drv.CustomFieldLabel3 = .CustomFieldLabel(3)
                drv.CustomFieldLabel4 = .CustomFieldLabel(4)
                drv.CustomFieldLabel5 = .CustomFieldLabel(5)
                drv.CustomFieldEnabled1 = .CustomFieldEnabled(1)
                drv.CustomFieldEnabled2 = .CustomFieldEnabled(2)
                drv.CustomFieldEnabled3 = .CustomFieldEnabled(3)
                drv.CustomFieldEnabled4 = .CustomFieldEnabled(4)
                drv.CustomFieldEnabled5 = .CustomFieldEnabled(5)
                drv.DiscountDays = .DiscountDays
                drv.DiscountGLAccountIndex = .DiscountGLAccountIndex
                drv.DiscountPercent = .DiscountPercent
                drv.DueAtEndOfMonth = .DueAtEndOfMonth
                drv.DueOnDayOfNextMonth = .DueOnDayOfNextMonth
                drv.GUID = .GUID
                drv.LastPONumber = .LastPONumber
                drv.LastUpdateCounter = .LastUpdateCounter
                drv.NetDueDays = .NetDueDays
                drv.NLabels = .NLabels
                drv.Prepaid = .Prepaid
                drv.PurchaseAccountIndex = .PurchaseAccountIndex
                drv.TermsChargeInterest = .TermsChargeInterest
                drv.WriteCheckCashAccountIndex = .WriteCheckCashAccountIndex
                drv.NextCheck = .NextCheck
                drv.NextEmailPO = .NextEmailPO
                drv.NextTicket = .NextTicket
                ' Below version 21 RecentMethod is not set on the row.
                If Globals.Version >= 21 Then drv.RecentMethod = .RecentMethod

                'with the data row fully loaded, it can be added to the datatable
                drvt.Rows.Add(drv)
            End With
        Else
            AppFunctions.AddLineToLog(StringLookup.GetString(676678464) & status.ToString)
        End If

        'the datatable is now loaded.  we need to update the sql database with the new data
        'we will use the sqlbulkcopy service, rather than poll each row with the tableadapter
        Dim sc As New SqlConnection(Globals.SqlConString)
        sc.Open()

        Dim bc As New SqlBulkCopy(sc)

        Try
        'telling the bulk copy what the source and destination names are so it can map the data
        'is neccessary with a datatable, even if source and destination names are identical.
        bc.DestinationTableName = StringLookup.GetString(676678422)
        For Each col As DataColumn In drvt.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next

        bc.WriteToServer(drvt)

        ' Clear only empties the in-memory table; the rows already written to SQL stay.
        drvt.Clear()

        Finally
        ' The Finally closes the bulk copy, the connection, the Btrieve file and the adapter
        ' connection, whether or not the write threw.
        bc.Close()
        sc.Close()

        status = bt.btClose
        bt = Nothing
        dv = Nothing
        ta.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds seven employee default tables. Their data comes from two records of the same file,
    ''' read through two handles under key values 3 and 5, and, at version 19 and later, from a
    ''' separate payroll fields file that is walked record by record. dpee supplies the employee and
    ''' employer field lists for older versions, the pay levels, the payroll lookup and the first
    ''' part of the general data. dpee2 supplies the W2, state and tax parts. All seven tables are
    ''' then bulk copied one after another through a single SqlBulkCopy.
    ''' </summary>
    Public Sub ImportEmployeeData()
        'refill the default employee EE fields, ER fields, general data, pay levels,
        'payroll lookup, W2 boxes and W2 fields tables
        Dim drpeeg As MirroredDataDataSet.Default_Employee_General_DataRow
        Dim drpee As MirroredDataDataSet.Default_Employee_EE_FieldsRow
        Dim drper As MirroredDataDataSet.Default_Employee_ER_FieldsRow
        Dim dpee2 As DefaultEmployeeData5
        Dim bc As SqlBulkCopy
        Dim colname As String
        Dim status As Short
        Dim bt, bt2 As Btrieve
        Dim drlk As MirroredDataDataSet.Default_Employee_Payroll_LookupRow
        Dim drpeet As MirroredDataDataSet.Default_Employee_EE_FieldsDataTable
        Dim drpert As MirroredDataDataSet.Default_Employee_ER_FieldsDataTable
        Dim drlkt As MirroredDataDataSet.Default_Employee_Payroll_LookupDataTable
        Dim bt3 As Btrieve
        Dim drpl As MirroredDataDataSet.Default_Employee_Pay_LevelRow
        Dim statusCodes As PublicDefinitions.BtrieveStatus
        Dim drpeeggt As MirroredDataDataSet.Default_Employee_General_DataDataTable
        Dim drplt As MirroredDataDataSet.Default_Employee_Pay_LevelDataTable
        Dim drw2bt As MirroredDataDataSet.Default_Employee_W2_BoxesDataTable
        Dim drw2ft As MirroredDataDataSet.Default_Employee_W2_FieldsDataTable
        Dim drw2f As MirroredDataDataSet.Default_Employee_W2_FieldsRow
        Dim filepath, filename As String
        Dim eeta As New MirroredDataDataSetTableAdapters.Default_Employee_EE_FieldsTableAdapter
        eeta.Connection.ConnectionString = Globals.SqlConString
        Dim erta As New MirroredDataDataSetTableAdapters.Default_Employee_ER_FieldsTableAdapter
        erta.Connection.ConnectionString = Globals.SqlConString
        Dim gta As New MirroredDataDataSetTableAdapters.Default_Employee_General_DataTableAdapter
        gta.Connection.ConnectionString = Globals.SqlConString
        Dim plta As New MirroredDataDataSetTableAdapters.Default_Employee_Pay_LevelTableAdapter
        plta.Connection.ConnectionString = Globals.SqlConString
        Dim lkta As New MirroredDataDataSetTableAdapters.Default_Employee_Payroll_LookupTableAdapter
        lkta.Connection.ConnectionString = Globals.SqlConString
        Dim w2bta As New MirroredDataDataSetTableAdapters.Default_Employee_W2_BoxesTableAdapter
        w2bta.Connection.ConnectionString = Globals.SqlConString
        Dim w2fta As New MirroredDataDataSetTableAdapters.Default_Employee_W2_FieldsTableAdapter
        w2fta.Connection.ConnectionString = Globals.SqlConString
        bt = New Btrieve
        bt2 = New Btrieve
        bt3 = New Btrieve
        Dim drw2b As MirroredDataDataSet.Default_Employee_W2_BoxesRow
        Dim dpee As New DefaultEmployeeData3
        dpee2 = New DefaultEmployeeData5
        Dim dpsf As New DefaultPayrollFields
        statusCodes = New PublicDefinitions.BtrieveStatus
        ' tableNames supplies the file name of the payroll fields file opened in the version 19
        ' and later path.
        Dim tableNames As New PublicDefinitions.PeachtreeTableNames
        status = 0
        filepath = ""
        ' This is the same looked-up file name as the other default imports; the two records used
        ' here are told apart by key values 3 and 5.
        filename = StringLookup.GetString(676561270)

        If Globals.ThisMachineIsNotLive Then
            filepath = Globals.GlobalPath & StringLookup.GetString(676564225) & filename
        Else
            filepath = Globals.GlobalDrivePath & StringLookup.GetString(676564225) & filename
        End If

        'we need two file handles, one for each of the two default employee records
        status = bt.btOpen(filepath, -2)
        If status <> statusCodes.OK Then
            bt = Nothing
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & filename & StringLookup.GetString(676529287) & status)
            Exit Sub
        End If
        ' When this second open fails, the first handle is closed before returning, so no file
        ' handle is left open.
        status = bt2.btOpen(filepath, -2)
        If status <> statusCodes.OK Then
            bt2 = Nothing
            bt.btClose()
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & filename & StringLookup.GetString(676529287) & status)
            Exit Sub
        End If

        'prepare to populate record structures with data obtained from the file
        dpee.Initialize(bt.ThreadIndex)
        ' Each structure is bound to its own handle, so dpee and dpee2 can hold two different
        ' records at the same time.
        dpee2.Initialize(bt2.ThreadIndex)

        drpeet = New MirroredDataDataSet.Default_Employee_EE_FieldsDataTable
        drpert = New MirroredDataDataSet.Default_Employee_ER_FieldsDataTable
        drpeeggt = New MirroredDataDataSet.Default_Employee_General_DataDataTable
        drplt = New MirroredDataDataSet.Default_Employee_Pay_LevelDataTable
        drlkt = New MirroredDataDataSet.Default_Employee_Payroll_LookupDataTable
        drw2bt = New MirroredDataDataSet.Default_Employee_W2_BoxesDataTable
        drw2ft = New MirroredDataDataSet.Default_Employee_W2_FieldsDataTable

        'fill the record structures with the records read from the file
        bt.SetKeyInt32(3, 0)
        ' bt reads the record under key value 3 into dpee, and bt2 reads the record under key
        ' value 5 into dpee2.
        status = bt.btGetEqual(0, 0)
        bt2.SetKeyInt32(5, 0)
        'the statuses of both reads are added, so both must be zero to continue
        status = status + bt2.btGetEqual(0, 0)
        'get all existing records in the datasets
        eeta.FillDefaultEmployeeEEFields(drpeet)
        erta.FillDefaultEmployeeERFields(drpert)
        gta.FillDefaultEmployeeGeneralData(drpeeggt)
        plta.FillDefaultEmployeePayLevel(drplt)
        lkta.FillDefaultEmployeePayrollLookup(drlkt)
        w2bta.FillDefaultEmployeeW2Boxes(drw2bt)
        w2fta.FillDefaultEmployeeW2Fields(drw2ft)
        ' When the combined status is not OK, nothing is built and the status sum is logged. Every
        ' table then holds only its filled rows, and the copy below still runs.
        If status = statusCodes.OK Then
            With dpee
                Dim x As Short
                ' At version 19 and later the employee and employer field rows come from the
                ' payroll fields file. The status variable is reused for that file, but this does
                ' not stop the general, pay level, lookup and W2 rows built after this If.
                If Globals.Version >= 19 Then
                    'version 19 and later keep the payroll fields in their own file
                    status = bt3.btOpen(If(Globals.ThisMachineIsNotLive, Globals.GlobalPath, Globals.GlobalDrivePath) & StringLookup.GetString(676564225) & tableNames.DefaultPayrollFields, -2)
                    If status = statusCodes.OK Then
                        dpsf.Initialize(bt3.ThreadIndex)

                        'cycle through the records until all have been loaded
                        status = bt3.btStepFirst(0)
                        ' The loop runs until a step returns anything other than OK. End of file
                        ' and a real error both end it the same way, and neither is logged.
                        Do While status = statusCodes.OK
                            With dpsf
                                ' Field numbers 1 to 40 become employee rows with their number as
                                ' Index. Higher numbers become employer rows, indexed from 1 again
                                ' further down.
                                If .FieldNumber <= 40 Then
                                    'fields 1 to 40 are employee fields
                                    drpee = drpeet.NewDefault_Employee_EE_FieldsRow

                                    drpee.Index = .FieldNumber
                                    drpee.Description = .Description
                                    drpee.Memo = .Memo
                                    drpee.GLAccountIndex = .AccountRecordNumber
                                    drpee.Calc = .Calculatable
                                    drpee.CalcName = .CalculationName
                                    drpee.Amount = .DefaultAmount
                                    ' Frequency is set to an empty string because this path copies
                                    ' no frequency value from the payroll fields record.
                                    drpee.Frequency = ""
                                    drpee.Adjust1 = .FieldsForGross(1)
                                    drpee.Adjust2 = .FieldsForGross(2)
                                    drpee.Adjust3 = .FieldsForGross(3)
                                    drpee.Adjust4 = .FieldsForGross(4)
                                    drpee.Adjust5 = .FieldsForGross(5)
                                    drpee.Adjust6 = .FieldsForGross(6)
                                    drpee.Run = .RunningBalance
                                    drpee.ContraAccountIndex = .ContraAcctRecNumber
                                    drpee.Category = .Category
                                    drpee.Subcategory = .Subcategory
                                    drpee.Sequence = .Sequence
                                    drpee.Status = .Status
                                    drpee.RelatedField = .RelatedField

                                    drpeet.Rows.Add(drpee)
                                Else
                                    'the remaining fields are employer fields
                                    drper = drpert.NewDefault_Employee_ER_FieldsRow

                                    ' Subtracting 40 restarts employer indexes at 1. For example,
                                    ' field 41 becomes employer row 1 and field 50 becomes
                                    ' employer row 10.
                                    drper.Index = .FieldNumber - 40
                                    drper.Description = .Description
                                    drper.Memo = .Memo
                                    drper.LiabilityAccountIndex = .AccountRecordNumber
                                    drper.Calc = .Calculatable
                                    drper.CalcName = .CalculationName
                                    drper.Amount = .DefaultAmount
                                    drper.Frequency = ""
                                    drper.Adjust1 = .FieldsForGross(1)
                                    drper.Adjust2 = .FieldsForGross(2)
                                    drper.Adjust3 = .FieldsForGross(3)
                                    drper.Adjust4 = .FieldsForGross(4)
                                    drper.Adjust5 = .FieldsForGross(5)
                                    drper.Adjust6 = .FieldsForGross(6)
                                    drper.Run = .RunningBalance
                                    drper.ExpenseAccountIndex = .ContraAcctRecNumber
                                    drper.Category = .Category
                                    drper.Subcategory = .Subcategory
                                    drper.Sequence = .Sequence
                                    drper.Status = .Status
                                    drper.RelatedField = .RelatedField

                                    drpert.Rows.Add(drper)
                                End If
                            End With

                            status = bt3.btStepNext(0)
                        Loop
                        bt3.btClose()
                        dpsf = Nothing
                    Else
                        ' When the payroll fields file cannot be opened, the log entry names it
                        ' with the status. The employee and employer tables then keep only their
                        ' filled rows.
                        AppFunctions.AddLineToLog(StringLookup.GetString(676678450) & tableNames.DefaultPayrollFields & StringLookup.GetString(676681014) & status)
                    End If
                    ' bt3 is released whether or not its open succeeded; it was already closed
                    ' above when the open worked.
                    bt3 = Nothing
                Else
                    'the employee fields table
                    For x = 1 To 30
                        ' The older path always builds 30 employee rows, with Index 1 to 30 taken
                        ' from dpee's EE arrays.
                        drpee = drpeet.NewDefault_Employee_EE_FieldsRow
                        drpee.Index = x
                        drpee.Description = .EEDescription(x)
                        drpee.Memo = .EEMemo(x)
                        drpee.GLAccountIndex = .EEGLAccountIndex(x)
                        drpee.Calc = .EECalc(x)
                        ' For a calculated field the calculation name is kept and Amount is forced
                        ' to 0. Otherwise CalcName is blank and the stored amount is used, so a
                        ' row never carries both values.
                        If drpee.Calc = True Then
                            drpee.CalcName = .EECalcName(x)
                            drpee.Amount = 0
                        Else
                            drpee.CalcName = ""
                            drpee.Amount = .EEAmount(x)
                        End If
                        drpee.Frequency = .EEFrequency(x)
                        drpee.Adjust1 = .EEAdjust(x, 1)
                        drpee.Adjust2 = .EEAdjust(x, 2)
                        drpee.Adjust3 = .EEAdjust(x, 3)
                        drpee.Adjust4 = .EEAdjust(x, 4)
                        drpee.Adjust5 = .EEAdjust(x, 5)
                        drpee.Adjust6 = .EEAdjust(x, 6)
                        drpee.Employer = .EEEmployer(x)
                        drpee.Run = .EERun(x)
                        drpee.ContraAccountIndex = .EEContraAccountIndex(x)
                        drpee.Category = .EECategory(x)
                        drpee.Subcategory = .EESubcategory(x)
                        drpee.Sequence = .EESequence(x)
                        drpee.Status = .EEStatus(x)
                        drpee.RelatedField = .EERelatedField(x)
                        drpeet.Rows.Add(drpee)
                    Next

                    'now for the employer fields table
                    For x = 1 To 10
                        ' Exactly 10 employer rows are built. Unlike the employee rows, CalcName
                        ' and Amount are both copied whatever ERCalc is.
                        drper = drpert.NewDefault_Employee_ER_FieldsRow
                        drper.Index = x
                        drper.Description = .ERDescription(x)
                        drper.Memo = .ERMemo(x)
                        drper.LiabilityAccountIndex = .ERLiabilityAccountIndex(x)
                        drper.Calc = .ERCalc(x)
                        drper.CalcName = .ERCalcName(x)
                        drper.Amount = .ERAmount(x)
                        drper.Frequency = .ERFrequency(x)
                        drper.Adjust1 = .ERAdjust(x, 1)
                        drper.Adjust2 = .ERAdjust(x, 2)
                        drper.Adjust3 = .ERAdjust(x, 3)
                        drper.Adjust4 = .ERAdjust(x, 4)
                        drper.Adjust5 = .ERAdjust(x, 5)
                        drper.Adjust6 = .ERAdjust(x, 6)
                        drper.Employer = .EREmployer(x)
                        drper.Run = .ERRun(x)
                        drper.ExpenseAccountIndex = .ERExpenseAccountIndex(x)
                        drper.Category = .ERCategory(x)
                        drper.Subcategory = .ERSubcategory(x)
                        drper.Sequence = .ERSequence(x)
                        drper.Status = .ERStatus(x)
                        drper.RelatedField = .ERRelatedField(x)
                        drpert.Rows.Add(drper)
                    Next
                End If

                'the general data table combines both default employee records
                drpeeg = drpeeggt.NewDefault_Employee_General_DataRow

                ' Index 3 is the same number set as the key before dpee was read.
                drpeeg.Index = 3
                drpeeg.NLabels = .NLabels
                drpeeg.Enabled1 = .CustomFieldEnabled(1)
                drpeeg.Enabled2 = .CustomFieldEnabled(2)
                drpeeg.Enabled3 = .CustomFieldEnabled(3)
                drpeeg.Enabled4 = .CustomFieldEnabled(4)
                drpeeg.Enabled5 = .CustomFieldEnabled(5)
                drpeeg.Label1 = .CustomFieldLabel(1)
                drpeeg.Label2 = .CustomFieldLabel(2)
                drpeeg.Label3 = .CustomFieldLabel(3)
                drpeeg.Label4 = .CustomFieldLabel(4)
                drpeeg.Label5 = .CustomFieldLabel(5)
                drpeeg.DisplayLastNameFirst = .DisplayLastNameFirst
                drpeeg.FederalFields1 = .FederalFields(1)
                drpeeg.FederalFields2 = .FederalFields(2)
                drpeeg.FederalFields3 = .FederalFields(3)
                drpeeg.FederalFields4 = .FederalFields(4)
                drpeeg.FederalFields5 = .FederalFields(5)
                drpeeg.StateFields1 = .StateFields(1)
                drpeeg.StateFields2 = .StateFields(2)
                drpeeg.StateFields3 = .StateFields(3)
                drpeeg.StateFields4 = .StateFields(4)
                drpeeg.StateFields5 = .StateFields(5)
                drpeeg.GUID_PR = .GUID_PR
                drpeeg.LastUpdateCounter_PR = .LastUpdateCounter_PR
                ' The With block refers to dpee, so these W2 and state values are read through
                ' dpee2 by name.
                drpeeg.EEDisability = dpee2.EEDisability
                drpeeg.GUID_W2 = dpee2.GUID_W2
                drpeeg.LastUpdateCounter_W2 = dpee2.LastUpdateCounter_W2
                drpeeg.State = dpee2.State
                drpeeg.Locality = dpee2.Locality
                drpeeg.OriginalState = dpee2.OriginalState
                drpeeg.OriginalLocality = dpee2.OriginalLocality
                drpeeg.EEStateUnemployment = dpee2.EEStateUnemployment
                drpeeg.EETrainingTax = dpee2.EETrainingTax
                drpeeg.FUTA_ER = dpee2.FUTA_ER
                drpeeg.SDI = dpee2.SDI
                drpeeg.State = dpee2.State
                drpeeg.StateSpecialA = dpee2.StateSpecialA
                drpeeg.StateSpecialB = dpee2.StateSpecialB
                drpeeg.StateTrainingTax = dpee2.StateTrainingTax
                drpeeg.SUI_ER = dpee2.SuiEmployer
                drpeeg.W2Field2 = dpee2.W2Field2
                drpeeg.W2Field4 = dpee2.W2Field4
                drpeeg.W2Field6 = dpee2.W2Field6
                drpeeg.W2Field7 = dpee2.W2Field7
                drpeeg.W2Field8 = dpee2.W2Field8
                drpeeg.W2Field9 = dpee2.W2Field9
                drpeeg.W2Field10 = dpee2.W2Field10
                drpeeg.W2Field11 = dpee2.W2Field11
                drpeeg.W2Field12 = dpee2.W2Field12
                drpeeg.W2Field13C1 = dpee2.W2Field13C1
                drpeeg.W2Field13C2 = dpee2.W2Field13C2
                drpeeg.W2Field13C3 = dpee2.W2Field13C3
                drpeeg.W2Field13C4 = dpee2.W2Field13C4
                drpeeg.W2Field13F1 = dpee2.W2Field13F1
                drpeeg.W2Field13F2 = dpee2.W2Field13F2
                drpeeg.W2Field13F3 = dpee2.W2Field13F3
                drpeeg.W2Field13F4 = dpee2.W2Field13F4
                drpeeg.W2Field14 = dpee2.W2Field14
                drpeeg.W2Field14B = dpee2.W2Field14B
                drpeeg.W2Field18 = dpee2.W2Field18
                drpeeg.W2Field21 = dpee2.W2Field21
                drpeeg.W2Text = dpee2.W2Text
                drpeeg.W2Text2 = dpee2.W2Text2
                drpeeggt.Rows.Add(drpeeg)

                'the pay levels table
                For x = 1 To 20
                    ' Twenty pay level rows, with Index 1 to 20 taken from dpee's salary and hours
                    ' arrays.
                    drpl = drplt.NewDefault_Employee_Pay_LevelRow
                    drpl.Index = x
                    drpl.SalaryDescription = .SalaryDescription(x)
                    drpl.SalaryGLAccountIndex = .SalaryGLAccountIndex(x)
                    drpl.HoursDescription = .HoursDescription(x)
                    drpl.HoursGLAccountIndex = .HoursGLAccountIndex(x)
                    drplt.Rows.Add(drpl)
                Next

                'the payroll lookup table holds the employee fields followed by the employer fields
                For x = 1 To 30
                    ' The lookup is built from dpee's description arrays in both version paths,
                    ' not from the payroll fields file.
                    drlk = drlkt.NewDefault_Employee_Payroll_LookupRow
                    drlk.Index = x
                    drlk.Description = .EEDescription(x)
                    drlkt.Rows.Add(drlk)
                Next
                For x = 1 To 10
                    drlk = drlkt.NewDefault_Employee_Payroll_LookupRow
                    ' Employer rows follow the employee rows: employer field 1 gets Index 31 and
                    ' field 10 gets Index 40, so the lookup holds 40 rows with no duplicate index.
                    drlk.Index = x + 30
                    drlk.Description = .ERDescription(x)
                    drlkt.Rows.Add(drlk)
                Next

                'the W2 boxes table
                For x = 0 To 130
                    ' Indexes start at 0 here: x runs 0 to 130, giving 131 box rows taken from
                    ' dpee2.W2Box.
                    drw2b = drw2bt.NewDefault_Employee_W2_BoxesRow
                    drw2b.Index = x
                    drw2b.Data = dpee2.W2Box(x)
                    drw2bt.Rows.Add(drw2b)
                Next

                'the W2 fields table
                For x = 0 To 39
                    ' x runs 0 to 39, giving 40 rows, each pairing a Box12Code entry with the
                    ' Box14Name entry at the same position.
                    drw2f = drw2ft.NewDefault_Employee_W2_FieldsRow
                    drw2f.Index = x
                    drw2f.Box12Code = dpee2.Box12Code(x)
                    drw2f.Box14Name = dpee2.Box14Name(x)
                    drw2ft.Rows.Add(drw2f)
                Next
            End With
        Else
            ' The log entry carries the combined status from both reads.
            AppFunctions.AddLineToLog(StringLookup.GetString(676678623) & status.ToString)
        End If

        'the datatables are now loaded.  we need to update the sql database with the new data
        'we will use the sqlbulkcopy service, rather than poll each row with the tableadapter
        Dim sc As New SqlConnection(Globals.SqlConString)
        sc.Open()

        ' One bulk copy object is reused for all seven tables, with its mappings cleared between
        ' them.
        bc = New SqlBulkCopy(sc)

        Try
        bc.DestinationTableName = StringLookup.GetString(676678629)
        For Each col As DataColumn In drpeet.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drpeet)
        ' The previous table's mappings must be removed before the next destination is set, or
        ' they would name columns that table does not have.
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678584)
        For Each col As DataColumn In drpert.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drpert)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678747)
        For Each col As DataColumn In drpeeggt.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drpeeggt)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678769)
        For Each col As DataColumn In drplt.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drplt)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678676)
        For Each col As DataColumn In drlkt.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drlkt)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678700)
        For Each col As DataColumn In drw2bt.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drw2bt)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678862)
        For Each col As DataColumn In drw2ft.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drw2ft)

        Finally
        ' The Finally closes the bulk copy, the connection, both Btrieve handles and all seven
        ' adapter connections whether or not a copy threw. bt3 is not handled here because the
        ' version path already closed or released it.
        bc.Close()
        sc.Close()

        ' bt2 is closed before bt. Both handles were opened successfully if execution reached the
        ' bulk copy.
        status = bt2.btClose
        bt2 = Nothing
        dpee2 = Nothing
        status = bt.btClose
        bt = Nothing
        dpee = Nothing
        eeta.Connection.Close()
        erta.Connection.Close()
        gta.Connection.Close()
        plta.Connection.Close()
        lkta.Connection.Close()
        w2bta.Connection.Close()
        w2fta.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the general record under key value 4 and splits it into five tables: one General_Data
    ''' row, 15 journal flag rows, 8 batch posting rows, 42 period rows and 5 account segment rows.
    ''' Each table is first filled from SQL and then bulk copied in full.
    ''' </summary>
    Public Sub ImportGeneralData()
        'refill the General_Data, General_Data_2, Batch_Posting_Data, Periods and Account_Segments tables
        Dim drg As MirroredDataDataSet.General_DataRow
        Dim bt As Btrieve
        Dim status As Short
        Dim gd1 As MirroredDataDataSet.General_DataDataTable
        Dim gd2 As MirroredDataDataSet.General_Data_2DataTable
        Dim bp As MirroredDataDataSet.Batch_Posting_DataDataTable
        Dim ps As MirroredDataDataSet.PeriodsDataTable
        Dim ac As MirroredDataDataSet.Account_SegmentsDataTable
        Dim ta As New MirroredDataDataSetTableAdapters.General_DataTableAdapter
        ta.Connection.ConnectionString = Globals.SqlConString
        Dim ta2 As New MirroredDataDataSetTableAdapters.General_Data_2TableAdapter
        ta2.Connection.ConnectionString = Globals.SqlConString
        Dim ta3 As New MirroredDataDataSetTableAdapters.Batch_Posting_DataTableAdapter
        ta3.Connection.ConnectionString = Globals.SqlConString
        Dim ta4 As New MirroredDataDataSetTableAdapters.PeriodsTableAdapter
        ta4.Connection.ConnectionString = Globals.SqlConString
        Dim ta5 As New MirroredDataDataSetTableAdapters.Account_SegmentsTableAdapter
        ta5.Connection.ConnectionString = Globals.SqlConString
        bt = New Btrieve
        Dim filepath, filename As String
        Dim gd As New GeneralData
        Dim statusCodes As New PublicDefinitions.BtrieveStatus
        status = 0
        filepath = ""
        filename = StringLookup.GetString(676561270)

        If Globals.ThisMachineIsNotLive Then
            filepath = Globals.GlobalPath & StringLookup.GetString(676564225) & filename
        Else
            filepath = Globals.GlobalDrivePath & StringLookup.GetString(676564225) & filename
        End If

        status = bt.btOpen(filepath, -2)
        If status <> statusCodes.OK Then
            bt = Nothing
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & filename & StringLookup.GetString(676529287) & status)
            ' When the open fails, the method returns before any of the five tables is created.
            Exit Sub
        End If

        'prepare to populate record structure with data obtained from the file
        gd.Initialize(bt.ThreadIndex)

        gd1 = New MirroredDataDataSet.General_DataDataTable
        gd2 = New MirroredDataDataSet.General_Data_2DataTable
        bp = New MirroredDataDataSet.Batch_Posting_DataDataTable
        ps = New MirroredDataDataSet.PeriodsDataTable
        ac = New MirroredDataDataSet.Account_SegmentsDataTable

        'fill the record structure with the record read from the file
        bt.SetKeyInt32(4, 0)
        ' Reads the record whose key was set to 4. gd holds its fields because it was initialized
        ' with this handle's ThreadIndex.
        status = bt.btGetEqual(0, 0)

        'get all existing records in the datasets
        ta.FillGeneralData(gd1)
        ta2.FillGeneralData2(gd2)
        ta3.FillBatchPostingData(bp)
        ta4.FillPeriods(ps)
        ta5.FillAccountSegments(ac)

        If status = statusCodes.OK Then
            With gd
                'create the new data row that will be appended to the dataset
                drg = gd1.NewGeneral_DataRow

                ' Index 4 is the same number set as the key before gd was read.
                drg.Index = 4
                drg.Version = .Version
                drg.CurrentPeriod = .CurrentPeriod
                drg.NumberOfPeriods = .NumberOfPeriods
                drg.RoundingAccountIndex = .RoundingAccountIndex
                drg.LastActRecAccntIndex = .LastActRecAccntIndex
                drg.YearlyGLPrintedThisYear = .YearlyGLPrintedThisYear
                drg.YearlyGLPrintedNextYear = .YearlyGLPrintedNextYear
                drg.PriorPeriod = .PriorPeriod
                drg.Calendaryear = .CalendarYear
                drg.W2UnprintedThisYear = .W2UnprintedThisYear
                drg.W2UnprintedNextYear = .W2UnprintedNextYear
                drg.Ten99UnprintedThisYear = .Ten99UnprintedThisYear
                drg.Ten99UnprintedNextYear = .Ten99UnprintedNextYear
                drg.OldestUnpostedTrx = .OldestUnpostedTrx
                drg.OldestQuote = .OldestQuote
                drg.OldestPO = .OldestPO
                drg.BankRecAccountIndex = .BankRecAccountIndex
                drg.DateLastPurge = .DateLastPurge
                drg.BBEquityAccountIndex = .BBEquityAccountIndex
                drg.JrnlsPreserved = .JrnlsPreserved
                drg.LastRecurNum = .LastRecurNum
                drg.RunBatchCosting = .RunBatchCosting
                drg.ContainsInvCostItems = .ContainsInvCostItems
                drg.CashAccountIndex = .CashAccountIndex
                drg.RegisterFilter = .RegisterFilter
                drg.SortType = .SortType
                drg.LastAcntCashAcntRegIndex = .LastAcntCashAcntRegIndex
                drg.GUID = .GUID
                drg.LastUpdateCounter = .LastUpdateCounter
                drg.GLNeedsPrint1 = .GLNeedsPrint1
                gd1.Rows.Add(drg)

                'okay, that is the single record fields
                'now, lets handle the journal flags
                Dim drg2 As MirroredDataDataSet.General_Data_2Row
                Dim x As Short
                ' Journal indexes start at 0: x runs 0 to 14, giving 15 rows that each pair
                ' JrnlNeedsPrint(x) with HasPurgedTrx(x).
                For x = 0 To 14
                    drg2 = gd2.NewGeneral_Data_2Row
                    drg2.Index = x
                    drg2.JrnlNeedsPrint = .JrnlNeedsPrint(x)
                    drg2.HasPurgedTrx = .HasPurgedTrx(x)
                    gd2.Rows.Add(drg2)
                Next

                'now, for the batch posting data
                Dim bp2 As MirroredDataDataSet.Batch_Posting_DataRow
                ' Batch indexes start at 1: eight rows pairing the batch flag with its entry
                ' count.
                For x = 1 To 8
                    bp2 = bp.NewBatch_Posting_DataRow
                    bp2.Index = x
                    bp2.EntriesExist = .BatchFlag(x)
                    bp2.NumEntries = .BatchEntryCount(x)
                    bp.Rows.Add(bp2)
                Next

                'now, for the periods table
                Dim p As Short
                Dim p2 As MirroredDataDataSet.PeriodsRow
                ' p runs 0 to 41, giving 42 rows. The Period column holds p itself and is filled
                ' with the start and end dates at that position.
                For p = 0 To 41
                    p2 = ps.NewPeriodsRow
                    p2.Period = p
                    p2.StartDate = .PeriodStartDate(p)
                    p2.EndDate = .PeriodEndDate(p)
                    ps.Rows.Add(p2)
                Next

                'and last but not least, the account segments table
                Dim ac2 As MirroredDataDataSet.Account_SegmentsRow
                ' Five segment rows, with Index 1 to 5, each carrying length, description and
                ' separator.
                For x = 1 To 5
                    ac2 = ac.NewAccount_SegmentsRow
                    ac2.Index = x
                    ac2.Length = .AccountSegmentLength(x)
                    ac2.Description = .AccountSegmentDescription(x)
                    ac2.Separator = .AccountSegmentSeparator(x)
                    ac.Rows.Add(ac2)
                Next
            End With
        Else
            ' When the read fails, the status is logged and all five tables keep only their filled
            ' rows.
            AppFunctions.AddLineToLog(StringLookup.GetString(676678881) & status.ToString)
        End If

        'now that the datatables are loaded, lets update the sql database with the new data
        'we will use the sqlbulkcopy service, rather than poll each row with the tableadapter
        Dim sc As New SqlConnection(Globals.SqlConString)
        sc.Open()

        Dim bc As New SqlBulkCopy(sc)

        Try
        ' The five tables are copied in the order they were built, with mappings cleared between
        ' them because bc is reused.
        bc.DestinationTableName = StringLookup.GetString(676678838)
        For Each col As DataColumn In gd1.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(gd1)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676679003)
        For Each col As DataColumn In gd2.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(gd2)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678978)
        For Each col As DataColumn In bp.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(bp)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676679021)
        For Each col As DataColumn In ps.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(ps)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676678941)
        For Each col As DataColumn In ac.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        'all data is uploaded, now lets close up shop
        bc.WriteToServer(ac)

        Finally
        ' The Finally closes the bulk copy, the connection, the Btrieve file and all five adapter
        ' connections whether or not a copy threw.
        bc.Close()
        sc.Close()

        status = bt.btClose
        bt = Nothing
        gd = Nothing
        ta.Connection.Close()
        ta2.Connection.Close()
        ta3.Connection.Close()
        ta4.Connection.Close()
        ta5.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the record under key value 7 four times, each time through a new handle opened on the
    ''' same file with a different record structure: inventory defaults, price levels, ship methods
    ''' and GL accounts. Each handle is closed before the next one opens, so all files are closed
    ''' before the SQL work starts. Only the first open is checked. For the other three, only the
    ''' btGetEqual status decides whether rows are built.
    ''' </summary>
    Public Sub ImportInventoryDefaults()
        'refill the Default_Inventory_Data, Default_Price_Levels, Default_Ship_Method and Default_GL_Accounts tables
        Dim drd As MirroredDataDataSet.Default_Inventory_DataRow
        Dim status As Short
        Dim bc As SqlBulkCopy
        Dim colname As String
        Dim drp As MirroredDataDataSet.Default_Price_LevelsRow
        Dim bt As Btrieve
        Dim drg As MirroredDataDataSet.Default_GL_AccountsRow
        Dim bt4, bt2, bt3 As Btrieve
        Dim filepath As String
        Dim statusCodes As PublicDefinitions.BtrieveStatus
        Dim drdt As MirroredDataDataSet.Default_Inventory_DataDataTable
        Dim drpt As MirroredDataDataSet.Default_Price_LevelsDataTable
        Dim drst As MirroredDataDataSet.Default_Ship_MethodDataTable
        Dim drgat As MirroredDataDataSet.Default_GL_AccountsDataTable
        Dim ta As New MirroredDataDataSetTableAdapters.Default_Inventory_DataTableAdapter
        ta.Connection.ConnectionString = Globals.SqlConString
        Dim plta As New MirroredDataDataSetTableAdapters.Default_Price_LevelsTableAdapter
        plta.Connection.ConnectionString = Globals.SqlConString
        Dim smta As New MirroredDataDataSetTableAdapters.Default_Ship_MethodTableAdapter
        smta.Connection.ConnectionString = Globals.SqlConString
        Dim glta As New MirroredDataDataSetTableAdapters.Default_GL_AccountsTableAdapter
        glta.Connection.ConnectionString = Globals.SqlConString
        bt = New Btrieve
        bt2 = New Btrieve
        bt3 = New Btrieve
        bt4 = New Btrieve
        Dim drs As MirroredDataDataSet.Default_Ship_MethodRow
        Dim filename As String
        Dim dga As DefaultGLAccounts
        Dim dd As New DefaultInventoryData
        Dim pl As New DefaultPriceLevels
        Dim sm As New DefaultShipMethod
        dga = New DefaultGLAccounts
        statusCodes = New PublicDefinitions.BtrieveStatus
        status = 0
        filepath = ""
        filename = StringLookup.GetString(676561270)

        If Globals.ThisMachineIsNotLive Then
            filepath = Globals.GlobalPath & StringLookup.GetString(676564225) & filename
        Else
            filepath = Globals.GlobalDrivePath & StringLookup.GetString(676564225) & filename
        End If

        status = bt.btOpen(filepath, -2)
        If status <> statusCodes.OK Then
            bt = Nothing
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & filename & StringLookup.GetString(676529287) & status)
            ' When the first open fails, the method returns before any table is filled or written.
            Exit Sub
        End If
        'prepare to populate record structure with data obtained from the file
        dd.Initialize(bt.ThreadIndex)

        ' Key value 7 is used for all four reads in this method.
        bt.SetKeyInt32(7, 0)
        status = bt.btGetEqual(0, 0)

        'get all existing records in the dataset
        drdt = New MirroredDataDataSet.Default_Inventory_DataDataTable
        ta.FillDefaultInventoryData(drdt)
        If status = statusCodes.OK Then
            With dd
                ' The row's Index is set to 7 just below, the same value that was set as the key
                ' before the read.
                drd = drdt.NewDefault_Inventory_DataRow
                'this structure has only one record, but it has to be indexed
                drd.Index = 7
                drd.AllowDupUpcSkuVal = .AllowDupUpcSkuVal
                drd.AlwDupPtNoForVend = .AlwDupPtNoForVend
                drd.ATCrtPODropShip = .ATCrtPODropShip
                drd.ATCrtPONonDropShip = .ATCrtPONonDropShip
                drd.ATCrtPOWorkTickets = .ATCrtPOWorkTickets
                drd.CustomFieldEnabled1 = .CustomFieldEnabled(1)
                drd.CustomFieldEnabled2 = .CustomFieldEnabled(2)
                drd.CustomFieldEnabled3 = .CustomFieldEnabled(3)
                drd.CustomFieldEnabled4 = .CustomFieldEnabled(4)
                drd.CustomFieldEnabled5 = .CustomFieldEnabled(5)
                drd.CustomFieldLabel1 = .CustomFieldLabel(1)
                drd.CustomFieldLabel2 = .CustomFieldLabel(2)
                drd.CustomFieldLabel3 = .CustomFieldLabel(3)
                drd.CustomFieldLabel4 = .CustomFieldLabel(4)
                drd.CustomFieldLabel5 = .CustomFieldLabel(5)
                drd.DefaultClass = .DefaultClass
                drd.GLFreightAccountIndex = .GLFreightAccountIndex
                drd.GUID = .GUID
                drd.IncPOOnQtyAvail = .IncPOOnQtyAvail
                drd.IncWkTkOnQtyAvail = .IncWkTkOnQtyAvail
                drd.LastUpdateCounter = .LastUpdateCounter
                drd.NextWorkTicketNo = .NextWorkTicketNo
                drd.NLabels = .NLabels
                drd.OutStkWarnSalInv = .OutStkWarnSalInv
                drd.OutStkWarnSalOrder = .OutStkWarnSalOrder
                drd.UserDoesNotWantUM = .UserDoesNotWantUM

                'with the data row fully loaded, it can be added to the datatable
                drdt.Rows.Add(drd)
            End With
        Else
            ' Only the inventory read logs its failure; a failed price level, ship method or GL
            ' read leaves that table with only its filled rows and logs nothing.
            AppFunctions.AddLineToLog(StringLookup.GetString(676678918) & status.ToString)
        End If
        ' The first handle is closed before the second one opens, so only one handle is open at a
        ' time.
        status = bt.btClose
        bt = Nothing
        dd = Nothing

        'now, lets do the same with the default price levels, read from the same file
        status = bt2.btOpen(filepath, -2)
        ' The open status of bt2 is not checked; it is overwritten by the read just below, and
        ' only that read decides whether rows are built.
        pl.Initialize(bt2.ThreadIndex)
        bt2.SetKeyInt32(7, 0)
        status = bt2.btGetEqual(0, 0)

        drpt = New MirroredDataDataSet.Default_Price_LevelsDataTable
        plta.FillDefaultPriceLevels(drpt)
        If status = statusCodes.OK Then
            With pl
                'this datatable has 10 records
                Dim i As Short
                ' Ten price level rows, with Index 1 to 10 matching the structure's arrays at the
                ' same positions.
                For i = 1 To 10
                    drp = drpt.NewDefault_Price_LevelsRow

                    drp.Index = i
                    drp.Amount = .Amount(i)
                    drp.Enabled = .Enabled(i)
                    drp.Level = .Level(i)
                    drp.Method = .Method(i)
                    drp.Name = .Name(i)
                    drp.RoundBy = .RoundBy(i)
                    drp.Rounding = .Rounding(i)
                    drp.Use = .Use(i)
                    drpt.Rows.Add(drp)
                Next
            End With
        End If
        ' bt2 is closed right after its read, before bt3 opens.
        status = bt2.btClose
        bt2 = Nothing
        pl = Nothing

        'now the default ship methods
        status = bt3.btOpen(filepath, -2)
        ' As with bt2, the open status of bt3 is overwritten by the read, and only the read status
        ' decides whether the ten ship method rows are built.
        sm.Initialize(bt3.ThreadIndex)
        bt3.SetKeyInt32(7, 0)
        status = bt3.btGetEqual(0, 0)

        drst = New MirroredDataDataSet.Default_Ship_MethodDataTable
        smta.FillDefaultShipMethod(drst)
        If status = statusCodes.OK Then
            With sm
                Dim x As Short
                For x = 1 To 10
                    drs = drst.NewDefault_Ship_MethodRow
                    drs.Index = x
                    drs.Description = .Description(x)
                    drst.Rows.Add(drs)
                Next
            End With
        End If
        status = bt3.btClose
        bt3 = Nothing
        sm = Nothing

        'and the default general ledger accounts
        status = bt4.btOpen(filepath, -2)
        ' As above, the open status of bt4 is overwritten by the read that follows.
        dga.Initialize(bt4.ThreadIndex)
        bt4.SetKeyInt32(7, 0)
        status = bt4.btGetEqual(0, 0)

        drgat = New MirroredDataDataSet.Default_GL_AccountsDataTable
        glta.FillDefaultGLAccounts(drgat)
        If status = statusCodes.OK Then
            With dga
                ' The row count comes from dga.MaxIndex. When MaxIndex is 0 or less the loop body
                ' never runs and no GL rows are added.
                Dim x As Short
                'this datatable has .MaxIndex records
                For x = 1 To .MaxIndex
                    drg = drgat.NewDefault_GL_AccountsRow

                    drg.Index = x
                    drg.Costing = .Costing(x)
                    drg.GLCostOfSalesIndex = .GLCostOfSalesIndex(x)
                    drg.GLInventoryWageIndex = .GLInventoryWageIndex(x)
                    drg.GLSalesIndex = .GLSalesIndex(x)
                    drg.ItemClassIndex = .ItemClassIndex(x)
                    drgat.Rows.Add(drg)
                Next
            End With
        End If
        status = bt4.btClose
        bt4 = Nothing
        dga = Nothing

        'we will use the sqlbulkcopy service, rather than poll each row with the tableadapter
        Dim sc As New SqlConnection(Globals.SqlConString)
        ' All four Btrieve handles are closed by now, so the Finally below deals only with the SQL
        ' objects and adapter connections.
        sc.Open()

        bc = New SqlBulkCopy(sc)

        Try
        bc.DestinationTableName = StringLookup.GetString(676679116)
        For Each col As DataColumn In drdt.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drdt)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676679147)
        For Each col As DataColumn In drpt.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drpt)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676679048)
        For Each col As DataColumn In drst.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drst)
        bc.ColumnMappings.Clear()

        bc.DestinationTableName = StringLookup.GetString(676679092)
        For Each col As DataColumn In drgat.Columns
            colname = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next
        bc.WriteToServer(drgat)

        Finally
        ' The Finally closes the bulk copy, the connection and the four adapter connections
        ' whether or not a copy threw.
        bc.Close()
        sc.Close()

        ta.Connection.Close()
        plta.Connection.Close()
        smta.Connection.Close()
        glta.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the job default record under key value 8 and bulk copies it as one Default_Job_Data
    ''' row after the filled rows, following the vendor import's pattern.
    ''' </summary>
    Public Sub ImportJobDefaults()
        'refill the Default_Job_Data table
        Dim drj As MirroredDataDataSet.Default_Job_DataRow
        Dim bt As Btrieve
        Dim status As Short
        Dim drjt As MirroredDataDataSet.Default_Job_DataDataTable
        Dim ta As New MirroredDataDataSetTableAdapters.Default_Job_DataTableAdapter
        ta.Connection.ConnectionString = Globals.SqlConString
        bt = New Btrieve
        Dim filepath, filename As String
        Dim dd As New DefaultJobData
        Dim statusCodes As New PublicDefinitions.BtrieveStatus
        status = 0
        filepath = ""
        filename = StringLookup.GetString(676561270)

        If Globals.ThisMachineIsNotLive Then
            filepath = Globals.GlobalPath & StringLookup.GetString(676564225) & filename
        Else
            filepath = Globals.GlobalDrivePath & StringLookup.GetString(676564225) & filename
        End If

        status = bt.btOpen(filepath, -2)
        If status <> statusCodes.OK Then
            bt = Nothing
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & filename & StringLookup.GetString(676529287) & status)
            ' When the open fails, the method returns before any table is built or written.
            Exit Sub
        End If

        'prepare to populate record structure with data obtained from the file
        dd.Initialize(bt.ThreadIndex)

        drjt = New MirroredDataDataSet.Default_Job_DataDataTable

        bt.SetKeyInt32(8, 0)
        ' Reads the record whose key was set to 8. dd holds its fields because it was initialized
        ' with this handle's ThreadIndex.
        status = bt.btGetEqual(0, 0)

        'get all existing records in the dataset
        ta.FillDefaultJobData(drjt)

        'now, if we got the record, lets update the dataset
        If status = statusCodes.OK Then
            With dd
                'create the new data row that will be appended to the dataset
                drj = drjt.NewDefault_Job_DataRow
                ' Unlike the general and inventory imports, which hard-code their Index, this row
                ' takes its Index from the record itself.
                drj.Index = .Index
                drj.AppLaborBurdenAccount = .AppLaborBurdenAccount
                drj.CustomFieldLabel1 = .CustomFieldLabel(1)
                drj.CustomFieldLabel2 = .CustomFieldLabel(2)
                drj.CustomFieldLabel3 = .CustomFieldLabel(3)
                drj.CustomFieldLabel4 = .CustomFieldLabel(4)
                drj.CustomFieldLabel5 = .CustomFieldLabel(5)
                drj.CustomFieldEnabled1 = .CustomFieldEnabled(1)
                drj.CustomFieldEnabled2 = .CustomFieldEnabled(2)
                drj.CustomFieldEnabled3 = .CustomFieldEnabled(3)
                drj.CustomFieldEnabled4 = .CustomFieldEnabled(4)
                drj.CustomFieldEnabled5 = .CustomFieldEnabled(5)
                drj.GUID = .GUID
                drj.LaborBurdenAccount = .LaborBurdenAccount
                drj.LaborBurdenPercent = .LaborBurdenPercent
                drj.LastUpdateCounter = .LastUpdateCounter
                drj.NLabels = .NLabels
                drj.PayRetainageAccount = .PayRetainageAccount
                drj.ProgBillingMethod = .ProgBillingMethod
                drj.RecRetainageAccount = .RecRetainageAccount
                drj.RetainagePercent = .RetainagePercent
                drj.APJobWarning = .APJobWarning
                drj.ARJobWarning = .ARJobWarning
                drjt.Rows.Add(drj)
            End With
        Else
            ' When the read fails, the status is logged and drjt keeps only the filled rows.
            AppFunctions.AddLineToLog(StringLookup.GetString(676679248) & status.ToString)
        End If

        'the datatable is now loaded.  we need to update the sql database with the new data
        'we will use the sqlbulkcopy service, rather than poll each row with the tableadapter
        Dim sc As New SqlConnection(Globals.SqlConString)
        sc.Open()

        Dim bc As New SqlBulkCopy(sc)

        Try
        bc.DestinationTableName = StringLookup.GetString(676679269)
        For Each col As DataColumn In drjt.Columns
            Dim colname As String = col.ColumnName
            bc.ColumnMappings.Add(colname, colname)
        Next

        ' WriteToServer sends every row in drjt, both the filled rows and the one added above.
        bc.WriteToServer(drjt)

        Finally
        ' The Finally closes the bulk copy, the connection, the Btrieve file and the adapter
        ' connection whether or not the write threw.
        bc.Close()
        sc.Close()

        status = bt.btClose
        bt = Nothing
        dd = Nothing
        ta.Connection.Close()
        End Try
    End Sub
End Module
