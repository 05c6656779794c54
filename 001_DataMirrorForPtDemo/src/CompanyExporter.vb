''' <summary>
''' Copies the company record of a Btrieve file into the CompanyInformation and CompanySetupFlags
''' tables of the mirror database. ExportCompanyInformation opens the file and calls
''' ClearCompanyTables to empty both tables. It then reloads them and goes on only if both come back
''' empty, so rows are only ever added to empty tables. Next it inserts one information row and
''' twenty setup-flag rows, all under company index 1, through the table adapters. The Btrieve file
''' is closed in a Finally block, while the connection closes, status reset and update-time stamp
''' after it run only when the Try block completes.
''' </summary>
Module CompanyExporter

    ''' <summary>
    ''' Both tables are cleared inside one Try, so a failure on the first leaves the second
    ''' uncleared. The error is only logged; the caller detects it by reloading the tables and
    ''' checking their row counts.
    ''' </summary>
    Public Sub ClearCompanyTables()
        Dim CompanyInformationTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CompanyInformationTableAdapter
        Dim CompanySetupFlagsTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CompanySetupFlagsTableAdapter
        CompanyInformationTableAdapter.Connection.ConnectionString = MirrorConnectionString
        CompanySetupFlagsTableAdapter.Connection.ConnectionString = MirrorConnectionString

        StatusReporter.SetStatusBarText("Clearing company information file")
        Try
            CompanyInformationTableAdapter.ClearCompanyInformation()
            CompanySetupFlagsTableAdapter.ClearCompanySetup()
        Catch ex As Exception
            AddLineToLog("Could not clear company information: " & ex.Message)
        End Try

        ' The connections are closed whether or not the clear succeeded.
        CompanyInformationTableAdapter.Connection.Close()
        CompanySetupFlagsTableAdapter.Connection.Close()
        CompanyInformationTableAdapter = Nothing
        CompanySetupFlagsTableAdapter = Nothing
        StatusReporter.SetStatusBarText("")
    End Sub

    Public Sub ExportCompanyInformation()
        Dim CompanyInformationTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CompanyInformationTableAdapter
        CompanyInformationTableAdapter.Connection.ConnectionString = MirrorConnectionString
        Dim CompanySetupFlagsTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CompanySetupFlagsTableAdapter
        CompanySetupFlagsTableAdapter.Connection.ConnectionString = MirrorConnectionString

        Dim BtrieveFile As New Btrieve
        Dim CompanyInfo As New CompanyInformation

        Dim drCompanyInformation As MirroredDataDataSet.CompanyInformationRow

        Dim dtCompanyInformation As MirroredDataDataSet.CompanyInformationDataTable
        Dim dtCompanySetupFlags As MirroredDataDataSet.CompanySetupFlagsDataTable

        Dim sFilename As String
        Dim sFullFilepath As String = String.Empty
        Dim objbts As New PublicDefinitions.BtrieveStatus
        Dim iStatusCode As Short = 0

        ' The same fixed name is passed to UpdateMirroredFile here and to SetLastUpdateTime at the
        ' end.
        sFilename = "adsys.btr"
        ' Don't update file if indicated by the master companies file
        If UpdateMirroredFile(sFilename) = False Then Exit Sub
        ' Reads from AlternatePath when UseAlternatePath is set, and from the company folder
        ' otherwise.
        If UseAlternatePath = True Then sFullFilepath = AlternatePath & "\" & sFilename Else sFullFilepath = CompanyPath & "\" & sFilename

        iStatusCode = BtrieveFile.btOpen(sFullFilepath, -2)

        ' Check that the file exists.
        If iStatusCode <> objbts.OK Then
            ' No file. Graceful return.
            BtrieveFile = Nothing
            ' A missing file exits before ClearCompanyTables runs, so the mirror tables keep their
            ' previous contents and no update time is stamped.
            AddLineToLog("Failed to locate " & sFilename & ". Returned error code " & iStatusCode)
            Exit Sub
        End If

        ' assign the first sequential record
        ' Very important to pass the ThreadIndex or we don't go anywhere with this.
        CompanyInfo.Initialize(BtrieveFile.ThreadIndex)

        ' Why not just delete the table contents and start over?
        ' Can you think of a reason to follow this process instead
        ClearCompanyTables()

        StatusReporter.SetStatusBarText("Deleting and refreshing company information in local database.")
        AddLineToLog("Deleting and refreshing company information in local database.")

        ' The Try has no Catch. An exception leaves the sub after the Finally closes the Btrieve
        ' file, which skips the connection closes and SetLastUpdateTime below End Try. An Exit Sub
        ' inside the Try takes the same route.
        Try
        dtCompanyInformation = CompanyInformationTableAdapter.GetCompanyInformation
        dtCompanySetupFlags = CompanySetupFlagsTableAdapter.GetCompanySetupFlags

        ' Filling straight after the clear reads back whatever is left in the tables; any row at
        ' all means ClearCompanyTables failed.
        CompanyInformationTableAdapter.FillCompanyInformation(dtCompanyInformation)
        CompanySetupFlagsTableAdapter.FillCompanySetupFlags(dtCompanySetupFlags)
        If dtCompanyInformation.Rows.Count > 0 OrElse dtCompanySetupFlags.Rows.Count > 0 Then
            AddLineToLog("Company tables were not cleared. Export of " & sFilename & " skipped.")
            StatusReporter.SetStatusBarText("")
            Exit Sub
        End If

        ' Only the first record is read, and all company information is taken from it. A failure
        ' here comes after the clear, so both tables are left empty.
        iStatusCode = BtrieveFile.btStepFirst(0)
        If iStatusCode <> objbts.OK Then
            AddLineToLog("Failed to read " & sFilename & ". Returned error code " & iStatusCode)
            StatusReporter.SetStatusBarText("")
            Exit Sub
        End If

        ' add all the company information items we need to the compinfo DataTable
        drCompanyInformation = dtCompanyInformation.NewCompanyInformationRow
        ' special case. We are passing in an arbitrary primary key. Do we need this one at all?
        drCompanyInformation.CompanyIndex = 1

        drCompanyInformation.Address1 = CompanyInfo.Address1
        drCompanyInformation.Address2 = CompanyInfo.Address2
        drCompanyInformation.ArchiveDescription = CompanyInfo.ArchiveDescription
        drCompanyInformation.City = CompanyInfo.City
        drCompanyInformation.CompanyEBPStatus = CompanyInfo.CompanyEBPStatus
        drCompanyInformation.CompanySpecial1GUID = CompanyInfo.CompanySpecial1GUID
        drCompanyInformation.CompanyType = CompanyInfo.CompanyType
        drCompanyInformation.Contact = CompanyInfo.Contact
        drCompanyInformation.Country = CompanyInfo.Country
        drCompanyInformation.DBN = CompanyInfo.DBN
        drCompanyInformation.DBNGUIDKey = CompanyInfo.DBNGUIDKey
        drCompanyInformation.DBNServer = CompanyInfo.DBNServer
        drCompanyInformation.DirDepActive = CompanyInfo.DirDepActive
        drCompanyInformation.DirDepAccountNumber = CompanyInfo.DirDepAccountNumber
        drCompanyInformation.DirDepAccountType = CompanyInfo.DirDepAccountType
        drCompanyInformation.DirDepAuthorized = CompanyInfo.DirDepAuthorized
        drCompanyInformation.DirDepCashAccount = CompanyInfo.DirDepCashAccount
        drCompanyInformation.DirDepCreditLimit = CompanyInfo.DirDepCreditLimit
        drCompanyInformation.DirDepFeeExpAccount = CompanyInfo.DirDepFeeExpAccount
        drCompanyInformation.DirDepPayRDay = CompanyInfo.DirDepPayRDay
        drCompanyInformation.DirDepPayRDayTwo = CompanyInfo.DirDepPayRDayTwo
        drCompanyInformation.DirDepPayRFrequency = CompanyInfo.DirDepPayRFrequency
        drCompanyInformation.DirDepPreNoteGUID = CompanyInfo.DirDepPreNoteGUID
        drCompanyInformation.DirDepPreNtStat = CompanyInfo.DirDepPreNtStat
        drCompanyInformation.DirDepRoutingNumber = CompanyInfo.DirDepRoutingNumber
        drCompanyInformation.Email = CompanyInfo.Email
        drCompanyInformation.eTimeIndex = CompanyInfo.eTimeIndex
        drCompanyInformation.ExtendedType = CompanyInfo.ExtendedType
        drCompanyInformation.FaxNumber = CompanyInfo.FaxNumber
        drCompanyInformation.FEIN = CompanyInfo.FEIN
        drCompanyInformation.FPPSEnabled = CompanyInfo.FPPSEnabled
        drCompanyInformation.IsCashBasis = CompanyInfo.IsCashBasis
        drCompanyInformation.Name = CompanyInfo.Name
        drCompanyInformation.OldDirDepCreditLimit = CompanyInfo.OldDirDepCreditLimit
        drCompanyInformation.PhoneNumber = CompanyInfo.PhoneNumber
        drCompanyInformation.PostingType = CompanyInfo.PostingType
        drCompanyInformation.SEIN = CompanyInfo.SEIN
        drCompanyInformation.State = CompanyInfo.State
        drCompanyInformation.SUIN = CompanyInfo.SUIN
        drCompanyInformation.UseAuditTrail = CompanyInfo.UseAuditTrail
        drCompanyInformation.UseETime = CompanyInfo.UseETime
        ' CInt converts Version to Integer. A value outside the Integer range throws, and the
        ' export then ends through the Finally.
        drCompanyInformation.Version = CInt(CompanyInfo.Version)
        drCompanyInformation.WebSite = CompanyInfo.WebSite
        drCompanyInformation.Zipcode = CompanyInfo.Zipcode
        drCompanyInformation.ExpirationInterval = CompanyInfo.ExpirationInterval
        drCompanyInformation.IntervalType = CompanyInfo.IntervalType
        drCompanyInformation.LoginLockoutEnabled = CompanyInfo.LoginLockoutEnabled
        drCompanyInformation.LoginAdminResetOnly = CompanyInfo.LoginAdminResetOnly
        drCompanyInformation.LoginAttempts = CompanyInfo.LoginAttempts
        drCompanyInformation.LoginLockoutDuration = CompanyInfo.LoginLockoutDuration
        drCompanyInformation.LoginIsLockoutInHrs = CompanyInfo.LoginIsLockoutInHrs

        dtCompanyInformation.Rows.Add(drCompanyInformation)

        ' Update inserts the added row; Clear then empties only the in-memory table, not the
        ' database.
        CompanyInformationTableAdapter.Update(dtCompanyInformation)
        dtCompanyInformation.Clear()

        ' CompanySetupFlags contains 20 boolean values indicating the setup status
        ' of the fundamental business aspects. Is payroll setup, is chart setup, bills, etc.
        Dim i As Short
        Dim drCompanySetupFlags As MirroredDataDataSet.CompanySetupFlagsRow
        ' Keys 1 to 20 map directly to ModuleIsSetUp(i), giving 20 rows under the same
        ' CompanyIndex 1 as the information row.
        For i = 1 To 20
            drCompanySetupFlags = dtCompanySetupFlags.NewCompanySetupFlagsRow
            drCompanySetupFlags.CompanyIndex = 1
            drCompanySetupFlags.SetupKey = i
            drCompanySetupFlags.SetupFlag = CompanyInfo.ModuleIsSetUp(i)
            dtCompanySetupFlags.Rows.Add(drCompanySetupFlags)
        Next
        CompanySetupFlagsTableAdapter.Update(dtCompanySetupFlags)
        dtCompanySetupFlags.Clear()

        Finally
        ' This close runs on normal completion, on both early exits and on any exception.
        iStatusCode = BtrieveFile.btClose
        BtrieveFile = Nothing
        End Try
        CompanyInfo = Nothing
        CompanyInformationTableAdapter.Connection.Close()
        CompanySetupFlagsTableAdapter.Connection.Close()
        StatusReporter.SetStatusBarText("")
        ' Reached only when the Try block completes without exiting early or throwing.
        SetLastUpdateTime(sFilename)
    End Sub

End Module
