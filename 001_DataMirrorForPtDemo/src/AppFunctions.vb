' Keeps a SQL Server mirror database and a mirror folder of company files in step with the running
' application. At startup InitializeConnectionString, or sb_InitializeConnString_4Svr for the
' separate server login, builds Globals.g_sMirrorConnString. It then checks or creates the
' database, runs the schema scripts held in resources and the version-gated upgrade steps, and
' records the application version. Every table adapter here takes its connection string from that
' global. Options and optional-data flags move between single database rows and Globals or
' AppSettings fields through paired Get and Put routines, while file mirroring loads the
' DataToMirror rows into the shared FilesToMirror table, copies changed files from the company
' folder to the mirror folder, and writes the copy times back through one long-lived adapter.
Imports DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Resources

Public Module AppFunctions

    ''' <summary>
    ''' Shared DataToMirror rows. GetAuditTrailMirrorFlag and UpdateMirroredFile replace it with a
    ''' fresh load, and SetLastUpdateTime and UpdateMirroredFile change its rows and save it through
    ''' FilesToMirrorAdapter, so it must be loaded before either of those writes runs. It stays
    ''' Nothing until the first load.
    ''' </summary>
    Friend FilesToMirror As MirroredDataDataSet.DataToMirrorDataTable
    ''' <summary>
    ''' Its connection string is assigned in InitializeConnectionString and sb_InitializeConnString_4Svr.
    ''' </summary>
    Dim FilesToMirrorAdapter As New DataToMirrorTableAdapter



    ''' <summary>
    ''' Copies the first OptionalData row into the Globals flags, the starting period and
    ''' AppSettings.kh. Extra rows are ignored because of the Exit For, and with no rows every
    ''' target keeps its previous value. Globals.g_sMirrorConnString must already hold a working
    ''' connection string.
    ''' </summary>
    Public Sub GetOptionalData()

        Dim OptionalDataTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.OptionalDataTableAdapter
        ' Each adapter in this module is created fresh and pointed at Globals.g_sMirrorConnString,
        ' so a change to that string applies to the next call without rebuilding anything.
        OptionalDataTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim OptionalDataDataTable As MirroredDataDataSet.OptionalDataDataTable = OptionalDataTableAdapter.GetOptionalData

        For Each OptionalDataRow As MirroredDataDataSet.OptionalDataRow In OptionalDataDataTable

            Globals.g_bIncludeChartHistory = OptionalDataRow.IncludeChartHistory
            Globals.g_bIncludeChartPurgeData = OptionalDataRow.IncludeChartPurgeData
            Globals.g_bIncludeCustomerHistory = OptionalDataRow.IncludeCustomerHistory
            Globals.g_bIncludeEmployeeDirectDepositData = OptionalDataRow.IncludeEmployeeDirectDepositData
            Globals.g_bIncludeEmployeeEEDetail = OptionalDataRow.IncludeEmployeeEEDetail
            Globals.g_bIncludeEmployeeERDetail = OptionalDataRow.IncludeEmployeeERDetail
            Globals.g_bIncludeEmployeePayInfo = OptionalDataRow.IncludeEmployeePayInfo
            Globals.g_bIncludeEmployeePayrollDetail = OptionalDataRow.IncludeEmployeePayrollDetail
            Globals.g_bIncludeJrnlHdrDirectDeposit = OptionalDataRow.IncludeJrnlHdrDirectDeposit
            Globals.g_bIncludeLineItemAttributes = OptionalDataRow.IncludeLineItemAttributes
            Globals.g_bIncludeLineItemComponents = OptionalDataRow.IncludeLineItemComponents
            Globals.g_bIncludeLineItemHistory = OptionalDataRow.IncludeLineItemHistory
            Globals.g_bIncludeLineItemPriceLevels = OptionalDataRow.IncludeLineItemPriceLevels
            Globals.g_bIncludeVendorHistory = OptionalDataRow.IncludeVendorHistory
            Globals.g_bIncludeAttachments = OptionalDataRow.IncludeAttachments
            Globals.g_bIncludeBudgets = OptionalDataRow.IncludeBudgets
            Globals.g_nStartingPeriod = OptionalDataRow.StartingPeriod

            ' A null JournalStartDate is replaced by 1 January 1900, so AppSettings.kh holds a
            ' date once a row has been read.
            If OptionalDataRow.IsJournalStartDateNull Then
                AppSettings.kh = New Date(1900, 1, 1)
            Else
                AppSettings.kh = OptionalDataRow.JournalStartDate
            End If

            Exit For

        Next

    End Sub

    ''' <summary>
    ''' Writes the Globals flags, the starting period and AppSettings.kh back into the first
    ''' OptionalData row and saves it. The row is re-read first so only the fields set here change.
    ''' If the table has no rows, nothing is added and Update has nothing to save.
    ''' </summary>
    Public Sub PutOptionalData()

        ' Globals.g_bLoadingOptionalData blocks the save, so values are not written back while this flag is set.
        If Globals.g_bLoadingOptionalData = True Then Exit Sub

        Dim OptionalDataTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.OptionalDataTableAdapter
        OptionalDataTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim OptionalDataDataTable As MirroredDataDataSet.OptionalDataDataTable = OptionalDataTableAdapter.GetOptionalData

        For Each OptionalDataRow As MirroredDataDataSet.OptionalDataRow In OptionalDataDataTable

            OptionalDataRow.IncludeChartHistory = Globals.g_bIncludeChartHistory
            OptionalDataRow.IncludeChartPurgeData = Globals.g_bIncludeChartHistory
            OptionalDataRow.IncludeChartPurgeData = Globals.g_bIncludeChartPurgeData
            OptionalDataRow.IncludeCustomerHistory = Globals.g_bIncludeCustomerHistory
            OptionalDataRow.IncludeEmployeeDirectDepositData = Globals.g_bIncludeEmployeeDirectDepositData
            OptionalDataRow.IncludeEmployeeEEDetail = Globals.g_bIncludeEmployeeEEDetail
            OptionalDataRow.IncludeEmployeeERDetail = Globals.g_bIncludeEmployeeERDetail
            OptionalDataRow.IncludeEmployeePayInfo = Globals.g_bIncludeEmployeePayInfo
            OptionalDataRow.IncludeEmployeePayrollDetail = Globals.g_bIncludeEmployeePayrollDetail
            OptionalDataRow.IncludeJrnlHdrDirectDeposit = Globals.g_bIncludeJrnlHdrDirectDeposit
            OptionalDataRow.IncludeLineItemAttributes = Globals.g_bIncludeLineItemAttributes
            OptionalDataRow.IncludeLineItemComponents = Globals.g_bIncludeLineItemComponents
            OptionalDataRow.IncludeLineItemHistory = Globals.g_bIncludeLineItemHistory
            OptionalDataRow.IncludeLineItemPriceLevels = Globals.g_bIncludeLineItemPriceLevels
            OptionalDataRow.IncludeVendorHistory = Globals.g_bIncludeVendorHistory
            OptionalDataRow.IncludeAttachments = Globals.g_bIncludeAttachments
            OptionalDataRow.IncludeBudgets = Globals.g_bIncludeBudgets
            OptionalDataRow.StartingPeriod = Globals.g_nStartingPeriod
            OptionalDataRow.JournalStartDate = AppSettings.kh
            Exit For

        Next

        ' Update sends only the rows whose values were changed in the loop. Rows after the first
        ' are left as they were read.
        OptionalDataTableAdapter.Update(OptionalDataDataTable)

    End Sub


    Private Sub SetAppVersion()

        ' Under Microsoft's normal versioning nomenclature the minor release is the second element
        ' of the 4 number version and the build is the third element, so the stored version is
        ' built from all four parts of the application's version.

        If Now >= #5/21/2013# Then
            Dim G1 As Integer
            Dim g2 As Integer
            Dim G3 As Integer
            Dim G4 As Integer
            G1 = My.Application.Info.Version.Major
            g2 = My.Application.Info.Version.Minor
            G3 = My.Application.Info.Version.Build
            G4 = My.Application.Info.Version.Revision
            ' CDec parses the joined text. A build above 99 or a revision above 9999 widens its
            ' field and shifts the digits that follow it, which changes how such versions compare.
            AppSettings.jy = CDec($"{G1:00}" & "." & $"{g2:00}" & $"{G3:00}" & $"{G4:0000}")
            AppSettings.jx = $"{G1:00}" & "." & $"{g2:00}" & "." & $"{G3:00}" & "." & $"{G4:0000}"
        End If
    End Sub

    ''' <summary>
    ''' Returns, through its ByRef arguments, the version text stored in the first Version row and
    ''' the same value converted to the decimal layout of AppSettings.jy. Both outputs are reset to
    ''' empty and 0 first, so an empty table, a blank version or an early exception leave 0, which
    ''' callers treat as no recorded version. It also refreshes jy and jx through SetAppVersion.
    ''' Exceptions are logged and notified, not thrown.
    ''' </summary>
    Friend Sub ReadStoredVersion(ByRef versionText As String, ByRef versionNumber As Decimal)

        Dim VersionTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.VersionTableAdapter
        VersionTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Try
            versionText = String.Empty
            versionNumber = 0

            'make sure we have the correct version
            SetAppVersion()

            Dim VersionDataTable As MirroredDataDataSet.VersionDataTable = VersionTableAdapter.GetVersion

            For Each VersionRow As MirroredDataDataSet.VersionRow In VersionDataTable

                'get the current version of the database
                versionText = VersionRow.Version.Trim 'get version

                If (Len(versionText) = 0) Then Exit Sub
                ' The first three characters are kept as they are. Replace with a start of 4
                ' returns the rest of the text with its dots removed, so "01.02.03.0004" becomes
                ' "01." and "02030004". Joined, that converts to 1.02030004, the same layout
                ' SetAppVersion gives jy. Text that does not convert raises an exception, which
                ' the Catch logs.
                versionNumber = Mid(versionText, 1, 3) & Replace(versionText, ".", String.Empty, 4)
                Exit For

            Next

        Catch ex As Exception
            LogWriter.WriteLogAndNotify("In ReadStoredVersion", ex.Message, My.Settings.bDisplayMessages, String.Empty, ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Writes the application version text AppSettings.jx into the first Version row when the
    ''' stored version is older than AppSettings.jy. Only the first row is examined, and errors are
    ''' logged and notified rather than thrown.
    ''' </summary>
    Friend Sub CheckAndUpdateVersion()
        '        Updates the db mirror version number to the Mirror App's version
        Dim VersionTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.VersionTableAdapter
        VersionTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Try

            Dim DBVersion As String = String.Empty
            Dim DBVersionD As Decimal = 0
            'make sure we have the correct version
            SetAppVersion()

            Dim VersionDataTable As MirroredDataDataSet.VersionDataTable = VersionTableAdapter.GetVersion

            For Each VersionRow As MirroredDataDataSet.VersionRow In VersionDataTable

                'get the current version of the database
                DBVersion = VersionRow.Version.Trim 'get version

                If (Len(DBVersion) <> 0) Then
                    ' Same conversion as in ReadStoredVersion. A blank version leaves DBVersionD
                    ' at 0.
                    DBVersionD = Mid(DBVersion, 1, 3) & Replace(DBVersion, ".", String.Empty, 4)
                End If

                'if not correct version
                If Not (AppSettings.jy >= 20.17040518 And DBVersionD >= 20.17040518 Or DBVersionD = 0) Then Exit For

                ' Only an older stored value is replaced, so an equal or newer database version is
                ' left alone.
                If DBVersionD < AppSettings.jy Then
                    VersionRow.Version = AppSettings.jx 'put upgrade version here
                    VersionTableAdapter.Update(VersionDataTable)
                End If

                Exit For

            Next

        Catch ex As Exception
            LogWriter.WriteLogAndNotify("In CheckAndUpdateVersion", ex.Message, My.Settings.bDisplayMessages, String.Empty, ex.ToString())
        End Try

    End Sub
    '================================================================================================
    Friend Sub UpgradeDatabase()

        ' Runs the version-gated upgrade steps for a database whose stored version differs from
        ' the application's. Each If block runs only when the stored version is older than its
        ' threshold, so a database several releases behind gets every later block in source order.
        ' All steps are called on one Updater instance, after which Drop, Create and Insert run in
        ' that order, followed by CheckAndUpdateVersion. If anything throws, the stored version is
        ' written back and the error is rethrown.
        Dim PortalVersion As New Updater
        Dim PortalAppVersion As String = String.Empty
        Dim PortalAppVersionD As Decimal = 0

        'get current version
        ReadStoredVersion(PortalAppVersion, PortalAppVersionD)
        'so no infinite loop since app version is always increasing
        If PortalAppVersionD = AppSettings.jy Then Exit Sub

        'see if just starting up versions checking
        If PortalAppVersionD = 0 Then 'it's a new install
            ' A stored version of 0 means no version was read, so no upgrade steps run.
            ' CheckAndUpdateVersion then records the application version, because its condition
            ' accepts a stored value of 0.
            CheckAndUpdateVersion()
            Exit Sub
        End If 'portal version = 0

        'if not correct version
        AddLineToLog("Upgrading version from " & AppSettings.jx)

        'call all scripts that need to be run here
        Try

            If (Now >= #5/20/2013#) Then
                ' On a clock set after that date, the stored text is cut to its first five
                ' characters and passed through Decimal and back to text. For example,
                ' "01.02.03.0004" becomes "01.02", then 1.02, then "1.02".
                PortalAppVersion = CStr(CDec(Mid(PortalAppVersion, 1, 5))) ' eliminate any possible text after
            End If

            ' These thresholds compare text, not numbers, character by character from the left.
            ' "18.12" < "19.02" holds, but a one-digit form such as "9.5" sorts after "18.09"
            ' because '9' is greater than '1'.
            If PortalAppVersion < "18.09" Then
                PortalVersion.UpdateObject("P_v17_19_0406", "IU")
            End If
            If PortalAppVersion < "18.12" Then
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567218))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567207))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567408))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567305))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567328))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567490))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567524))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567425))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567470))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567672))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567570))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567603))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567764))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567807))
            End If
            If PortalAppVersion < "19.02" Then
                PortalVersion.AddObject(StringLookup.GetString(676567706), StringLookup.GetString(676567680))
            End If
            If PortalAppVersion < "19.07" Then
                ' Inside the "19.07" block, this call is repeated only for databases already at
                ' "18.12" or later. Older ones received the same call in the "18.12" block above.
                If PortalAppVersion >= "18.12" Then
                    PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567328))
                End If
                PortalVersion.UpdateObject(StringLookup.GetString(676567706), StringLookup.GetString(676567715))
            End If
            ' Later thresholds come from lookup strings but are compared in the same textual way
            ' as the literal ones above.
            If PortalAppVersion < StringLookup.GetString(676567884) Then
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567879))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676567909))
            End If
            If PortalAppVersion < StringLookup.GetString(676567811) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676567870))
                PortalVersion.UpdateObject(StringLookup.GetString(676567706), StringLookup.GetString(676567845))
            End If
            If PortalAppVersion < StringLookup.GetString(676568011) Then
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676568006))
            End If
            If PortalAppVersion < StringLookup.GetString(676568035) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676567966))
                PortalVersion.AddObject("P_v17_19_0406", StringLookup.GetString(676567950))
                PortalVersion.AddObject("P_v17_19_0406", StringLookup.GetString(676567984))
                PortalVersion.AddObject("P_v17_19_0406", StringLookup.GetString(676568152))
                PortalVersion.AddObject("P_v17_19_0406", StringLookup.GetString(676568150))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568185))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568181))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568082))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568066))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568114))
            End If
            If PortalAppVersion < StringLookup.GetString(676568103) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568274))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568256))
                PortalVersion.AppendLine(StringLookup.GetString(676568307))
            End If
            If PortalAppVersion < StringLookup.GetString(676568227) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568414))
            End If
            If PortalAppVersion < StringLookup.GetString(676568440) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676567950))
            End If
            If PortalAppVersion < StringLookup.GetString(676568435) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568430))
            End If
            If PortalAppVersion < StringLookup.GetString(676568349) Then
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676568328))
            End If
            If PortalAppVersion < StringLookup.GetString(676568361) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568356))
            End If
            If PortalAppVersion < StringLookup.GetString(676568525) Then
                PortalVersion.UpdateObject(StringLookup.GetString(676567706), StringLookup.GetString(676568568))
                PortalVersion.UpdateObject(StringLookup.GetString(676567706), StringLookup.GetString(676568555))
                PortalVersion.UpdateObject("P_v18_12_1011", StringLookup.GetString(676568478))
            End If
            If PortalAppVersion < StringLookup.GetString(676568490) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568485))
            End If
            If PortalAppVersion < StringLookup.GetString(676568659) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568654))
            End If
            If PortalAppVersion < StringLookup.GetString(676568700) Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568695))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568679))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568579))
            End If
            ' From here the thresholds are decimals in the jy layout, compared against the stored
            ' version as converted by ReadStoredVersion. That value keeps all the revision digits
            ' that the five-character text above dropped.
            If PortalAppVersionD < 1.37052214 Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568621))
            End If
            If PortalAppVersionD < 20.15071313 Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568795))
            End If
            If PortalAppVersionD < 20.16102517 Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568256))
                PortalVersion.AppendLine(StringLookup.GetString(676568777))
            End If
            If PortalAppVersionD < 20.17041615 Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568066))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568621))
            End If
            ' For each name in AppSettings.kc, an insert into OptionalData is added with value
            ' "Y", except INC_JRNL_PAY_DIRECT_DEPOSIT, which gets "N". UpdateDatabaseSchema builds
            ' the same inserts when its ARMSTD table script succeeds.
            If PortalAppVersionD < 20.1704182 Then
                With PortalVersion
                    .AppendLine(StringLookup.GetString(676568756))
                    For Each str As String In AppSettings.kc
                        Dim strYesorNo As String = "Y"
                        If str = "INC_JRNL_PAY_DIRECT_DEPOSIT" Then
                            strYesorNo = "N"
                        End If

                        .AppendLine("insert into OptionalData (FlagName, FlagValue) values ('" & str & "','" & strYesorNo & "')")
                    Next
                End With
            End If
            If PortalAppVersionD < 20.17071814 Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676569044))
            End If
            If PortalAppVersionD < 20.19072115 Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676567966))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568185))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676569027))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568082))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568485))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568795))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676569059))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568066))
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568621))
            End If
            If PortalAppVersionD < 20.19102915 Then
                PortalVersion.UpdateObject("P_v17_19_0406", StringLookup.GetString(676568082))
            End If
            ' Drop, Create and Insert run after every applicable block has been called.
            ' CheckAndUpdateVersion follows only if all three return without an exception.
            PortalVersion.Drop()
            PortalVersion.Create()
            PortalVersion.Insert()
            'call wrap up scripts that need to be run here
            CheckAndUpdateVersion()

        Catch ex As Exception
            ' On failure, the stored version is set back to PortalAppVersion, in the form it has
            ' at this point, which is the shortened text when the five-character step above ran.
            ' This is skipped when the first row already equals jx, and the loop looks only at the
            ' first row. The message is then rethrown inside a new Exception, which
            ' InitializeConnectionString wraps again.
            Dim VersionTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.VersionTableAdapter
            VersionTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

            Dim VersionDataTable As MirroredDataDataSet.VersionDataTable = VersionTableAdapter.GetVersion

            For Each VersionRow As MirroredDataDataSet.VersionRow In VersionDataTable

                If VersionRow.Version.Trim = AppSettings.jx Then
                    Exit For
                End If

                VersionRow.Version = PortalAppVersion
                VersionTableAdapter.Update(VersionDataTable)
                AddLineToLog("Restoring version to " & PortalAppVersion)

                Exit For

            Next

            Throw New Exception("Error trying to Upgrade Database.  ERROR: " & ex.Message) ' Raise custom message

        End Try

    End Sub
    '================================================================================================
    Public Function fn_GetCompanyData() As Boolean

        ' Returns True when the company recorded in the mirror database still has a COMPANY.DDB in
        ' its folder. Otherwise it takes a company from AppSettings or from CompanySelectForm,
        ' saves it through SaveCompanyData, and re-reads the stored name and path. Any failure
        ' shows one message and returns False. Globals.g_sCompanyTitle and g_sCompanyFolder are
        ' cleared first, so after a failure they may be empty or partly set.
        Dim CurrentCompanyTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CurrentCompanyTableAdapter
        CurrentCompanyTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim objFindCompany As New CompanySelectForm

        Globals.g_sCompanyTitle = String.Empty
        Globals.g_sCompanyFolder = String.Empty

        Try

            'get current company name and path
            Globals.g_sCompanyTitle = CurrentCompanyTableAdapter.GetCurrentCompanyName.ToString.TrimEnd()
            ' If the query returns Nothing, ToString throws here, and the last Catch reports it
            ' with a message box.
            Globals.g_sCompanyFolder = CurrentCompanyTableAdapter.GetCurrentCompanyPath.ToString.TrimEnd()

            'check for existing file
            Dim strFilename As String = Globals.g_sCompanyFolder & "\COMPANY.DDB"
            ' The function result is False from here until SaveCompanyData succeeds, so every
            ' early exit below returns False.
            If Not File.Exists(strFilename) Then
                'company file dosen't exist so we'll write data to the database
                fn_GetCompanyData = False

                ' An empty AppSettings.SelectedCompanyPath means no company was passed in, so the
                ' user picks one. Otherwise the passed name and path replace the values read from
                ' the database.
                If AppSettings.SelectedCompanyPath = String.Empty Then
                    'prompt for the company path
                    objFindCompany.ShowDialog()
                    ' When Globals.g_bUI_Canceled is set after the dialog, the function ends with the False
                    ' assigned above and nothing is saved.
                    If Globals.g_bUI_Canceled Then
                        Exit Function
                    End If
                Else
                    Globals.g_sCompanyTitle = AppSettings.SelectedCompanyName
                    Globals.g_sCompanyFolder = AppSettings.SelectedCompanyPath
                    strFilename = Globals.g_sCompanyFolder & "\COMPANY.DDB"
                    If Not File.Exists(strFilename) Then
                        MessageBox.Show(StringLookup.GetString(676565116) & strFilename, StringLookup.GetString(676565208), MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Err.Raise(1000) after the message has been shown lets the filtered Catch
                        ' at the end return False without a second message box.
                        Err.Raise(1000)
                    End If
                End If

                Try
                    ' SaveCompanyData raises numbered errors 100 to 103 on its own failures. Here
                    ' they become code 1000 after the message box, so the user sees one message.
                    SaveCompanyData()

                    fn_GetCompanyData = True

                Catch ex As Exception
                    MessageBox.Show("Error inserting Company data.  ERROR: " & ex.Message, StringLookup.GetString(676565208), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Err.Raise(1000)
                End Try

                Try
                    'get current company name and path
                    Globals.g_sCompanyFolder = CurrentCompanyTableAdapter.GetCurrentCompanyPath.ToString.TrimEnd()
                    Globals.g_sCompanyTitle = CurrentCompanyTableAdapter.GetCurrentCompanyName.ToString.TrimEnd()
                Catch ex As Exception
                    MessageBox.Show("Error getting Company Path/Name.  ERROR: " & ex.Message, StringLookup.GetString(676565208), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Err.Raise(1000)
                End Try

            Else
                fn_GetCompanyData = True
            End If

        Catch ex As Exception When Err.Number = 1000 'we already set error message and data for this error
            ' Err.Number still holds 1000 from Err.Raise when this filter runs, so errors already
            ' reported end here silently. Any other exception reaches the next Catch, which shows
            ' one message.
            fn_GetCompanyData = False
        Catch ex As Exception

            fn_GetCompanyData = False
            MessageBox.Show("Error getting Company data.  ERROR: " & ex.Message, StringLookup.GetString(676565208), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Function

    ''' <summary>
    ''' Replaces the CurrentCompany row with the current Globals title and folder, then empties and
    ''' recreates the mirror folder and copies the version file into it. Each stage reports failure
    ''' through Err.Raise with its own number from 100 to 103, which stops the stages after it. The
    ''' order matters: the folder is cleared only after the new company is saved, and the version
    ''' file is copied only after CheckMirroredFilePath has recreated the folder.
    ''' </summary>
    Public Sub SaveCompanyData()

        Dim DataDataSetTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.CurrentCompanyTableAdapter
        DataDataSetTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim CurrentCompanyDataTable As MirroredDataDataSet.CurrentCompanyDataTable

        Try
            CurrentCompanyDataTable = DataDataSetTableAdapter.GetCurrentCompany()

        Catch ex As Exception
            Err.Raise(100, "DataMirror", "In function SaveCompanyData. Can't get  company info.")
            Exit Sub
        End Try

        Try
            ' Only row 0 is deleted, so the table is expected to hold at most one company. The
            ' delete and the add go out together in the single Update below.
            If CurrentCompanyDataTable.Count > 0 Then
                CurrentCompanyDataTable.Rows(0).Delete()
            End If

            Dim CurrentCompanyRow As MirroredDataDataSet.CurrentCompanyRow = CurrentCompanyDataTable.NewCurrentCompanyRow()

            ' An empty folder or title is replaced by the text "1/1/1990" before storing, so
            ' neither column is written as an empty string.
            If String.IsNullOrEmpty(Globals.g_sCompanyFolder) Then Globals.g_sCompanyFolder = "1/1/1990"
            If String.IsNullOrEmpty(Globals.g_sCompanyTitle) Then Globals.g_sCompanyTitle = "1/1/1990"
            CurrentCompanyRow.CompanyName = Globals.g_sCompanyTitle
            CurrentCompanyRow.CompanyPath = Globals.g_sCompanyFolder
            CurrentCompanyDataTable.Rows.Add(CurrentCompanyRow)

            DataDataSetTableAdapter.Update(CurrentCompanyDataTable)
        Catch ex As Exception
            Err.Raise(101, "DataMirror", "In function SaveCompanyData " & ex.Message)
            Exit Sub
        End Try

        Try
            'clear out any mirror directory that may be present
            'get ready to clear out anything in the dataMirror directory
            Dim FileSys As FileIO.FileSystem
            Dim FileName As String = Globals.g_sFileMirrorPath & "\ARMSTD.EXE"
            FileSys = New FileIO.FileSystem
            If FileIO.FileSystem.FileExists(FileName) Then
                ' This warning stops the method before the directory below, including any such
                ' files, is deleted.
                MessageBox.Show("Error will Robinson. Standard Programs are located in your Data Mirror Directory (" & Globals.g_sFileMirrorPath & "). Please move them out of this directory and try again.",
                                                  "Data Mirror. Do not Advance! Do not Pass Go!",
                                                  MessageBoxButtons.OK)
                ' Exit Sub here returns without raising, so fn_GetCompanyData treats the save as
                ' successful, although the folder was not cleared and the version file was not
                ' copied.
                Exit Sub
            End If

            'and remove the Directory if present.
            Dim dirDirectory As New System.IO.DirectoryInfo(Globals.g_sFileMirrorPath)

            If (dirDirectory.Exists) Then
                ' Delete(True) removes the folder with all its files and subfolders.
                ' CheckMirroredFilePath recreates it empty just below.
                dirDirectory.Delete(True)
            End If

        Catch ex As Exception
            Err.Raise(102, "DataMirror", "In function SaveCompanyData " & vbCr & "An error occurred cleaning out the Data Mirror directory (" & Globals.g_sFileMirrorPath & StringLookup.GetString(676565607) & ex.Message)
        End Try

        ' CheckMirroredFilePath reads the path from the Options row, not from
        ' Globals.g_sFileMirrorPath. The two agree only when GetOptions has run since the last
        ' change to that row.
        CheckMirroredFilePath()

        'get version from Portal and mirror files.
        Try
            CopyVersionToMirror()
        Catch ex As Exception
            Err.Raise(103, , StringLookup.GetString(676565520) & ex.Message)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Builds Globals.g_sMirrorConnString from the separate server login globals filled by
    ''' DatabaseHelper.sb_CopyServerLogin. It then points the shared FilesToMirror adapter at that
    ''' string and reloads the audit-trail flag, options and optional data. Unlike
    ''' InitializeConnectionString it neither tests the connection nor checks the database, so the
    ''' first failure shows up in one of the three loads.
    ''' </summary>
    Sub sb_InitializeConnString_4Svr()
        'adjust sub if supply separate server login
        Dim SvrCSB As SqlConnectionStringBuilder = New SqlConnectionStringBuilder

        DatabaseHelper.sb_CopyServerLogin()
        ' The builder keys come from StringLookup. The key set False here is set True again below
        ' when both a user name and a password are present, and a different key gets "True" when
        ' either is missing.
        SvrCSB(StringLookup.GetString(676565551)) = False
        SvrCSB(StringLookup.GetString(676565707)) = Globals.g_sSvrInitialCatalog
        SvrCSB(StringLookup.GetString(676565745)) = Globals.g_sSvrDataSource

        ' Both the user name and the password must be non-empty for the login pair to be used. One
        ' without the other falls through to the Else branch.
        If Globals.g_sSvrUsername <> String.Empty And Globals.g_sSvrPassword <> String.Empty Then
            SvrCSB(StringLookup.GetString(676565731)) = Globals.g_sSvrUsername
            SvrCSB(StringLookup.GetString(676565649)) = Globals.g_sSvrPassword
            SvrCSB(StringLookup.GetString(676565551)) = True
        Else
            SvrCSB(StringLookup.GetString(676565632)) = "True"
        End If
        ' GetOptions and GetOptionalData read through Globals.g_sMirrorConnString, so it is assigned before the
        ' loads below.
        Globals.g_sMirrorConnString = SvrCSB.ConnectionString
        ' FilesToMirrorAdapter lives as long as the module, so its connection string is updated
        ' here explicitly. The per-call adapters read the global when they are created.
        FilesToMirrorAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        ' Retrieve current settings
        GetAuditTrailMirrorFlag()
        GetOptions()
        GetOptionalData()

    End Sub

    ''' <summary>
    ''' Builds the connection string from Globals and proves the server answers, falling back to
    ''' ServerSelectionForm when it does not. It then creates the database when missing, brings the
    ''' schema and version up to date, and finally opens one connection with the finished string. It
    ''' returns True only by reaching the end; every failure leaves by an exception. Each stage
    ''' refreshes the status line, followed by a one-second pause and Application.DoEvents so the UI
    ''' repaints.
    ''' </summary>
    Function InitializeConnectionString() As Boolean

        StatusReporter.SetStatusText("msgInitializeConnString")
        WaitForEventTimerTick()
        Application.DoEvents()

        Dim MsCsb As SqlConnectionStringBuilder = New SqlConnectionStringBuilder

        MsCsb.AttachDBFilename = String.Empty
        MsCsb(StringLookup.GetString(676565551)) = False
        MsCsb(StringLookup.GetString(676565707)) = Globals.g_sInitialCatalog
        MsCsb(StringLookup.GetString(676565745)) = Globals.g_sDataSource

        If Globals.g_sSqlUsername <> String.Empty And Globals.g_sSqlPassword <> String.Empty Then
            MsCsb(StringLookup.GetString(676565731)) = Globals.g_sSqlUsername
            MsCsb(StringLookup.GetString(676565649)) = Globals.g_sSqlPassword
            MsCsb(StringLookup.GetString(676565551)) = True
        Else
            MsCsb(StringLookup.GetString(676565632)) = "True"
        End If
        Globals.g_sMirrorConnString = MsCsb.ConnectionString

        'Test Connection
        'First can we open a connection to the data base.
        Try
            StatusReporter.SetStatusText("Testing the connection")
            WaitForEventTimerTick()
            Application.DoEvents()

            ' TestServerConnection throws for any failure except SQL error 4060. A server that is
            ' up but lacks the catalog therefore passes this step, and the database is created
            ' further down.
            TestServerConnection(MsCsb)
            ' Globals.g_sSelectedServer is set only after a successful test. The catch below relies on it to
            ' tell whether a server was picked.
            Globals.g_sSelectedServer = MsCsb.DataSource
        Catch

            MessageBox.Show("Failed to open connection to: " & Globals.g_sDataSource & vbCrLf &
                            "The server name may be incorrect or the server may not be recognising you as valid." & vbCrLf &
                            "We'll now open the dialog box so you can reenter it.")

            Dim frmServerSelection As New ServerSelectionForm
            frmServerSelection.ShowDialog()

            ' The selection form is expected to fill Globals.g_sSelectedServer. If it is still empty, the user
            ' gave no server, and startup stops here.
            If Globals.g_sSelectedServer = String.Empty Then
                ' ClearAllPools before the throw releases pooled connections opened with the
                ' rejected settings.
                SqlConnection.ClearAllPools()
                StatusReporter.SetStatusText(String.Empty)
                Throw New InvalidOperationException("You must supply the server name to program.")
            End If

            DatabaseHelper.sb_UseSelectedServer()

            ' Only the data source is replaced; the catalog and login keep the values set above.
            ' The new server is not tested again before use.
            MsCsb.DataSource = Globals.g_sSelectedServer
            Globals.g_sMirrorConnString = MsCsb.ConnectionString
        End Try

        ' Pools are cleared so no pooled connection made with an earlier string is reused after
        ' the data source change.
        SqlConnection.ClearAllPools()
        FilesToMirrorAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim BlDbExist As Boolean = False

        StatusReporter.SetStatusText("Check to see if database exists")
        WaitForEventTimerTick()
        Application.DoEvents()

        Try
            ' DatabaseExists swallows its own errors and returns False. An unreachable server
            ' therefore leads to the create branch rather than to this Catch.
            BlDbExist = DatabaseExists(MsCsb)
        Catch ex As Exception
            Throw New Exception("A problem occurred trying to see if the database exists.", ex)
        End Try

        If BlDbExist = False Then

            'create the database
            StatusReporter.SetStatusText("Creating Database")
            WaitForEventTimerTick()
            Application.DoEvents()

            Try
                AddLineToLog("Database" & MsCsb.InitialCatalog)
                CreateDatabase(MsCsb)
                ' UpdateDatabaseSchema runs first. Any rows its closing batch writes, including a
                ' statement with AppSettings.jx when the AL script succeeded, are in place before
                ' UpgradeDatabase reads the stored version.
                UpdateDatabaseSchema(MsCsb)
                UpgradeDatabase()
            Catch ex As Exception
                StatusReporter.SetStatusText(String.Empty)
                Throw New Exception("An error occurred trying to create the database: " & ex.Message, ex)
            End Try
        Else

            'first change the DB later if it is an old one
            Dim strVer As String
            Dim strVerD As Decimal
            strVer = String.Empty
            strVerD = 0

            'make sure we have the correct version
            ReadStoredVersion(strVer, strVerD)

            ' The schema and upgrade steps are skipped only when jy equals 20.17040518 and the
            ' stored version is above 0 and below jy. In every other case both run. For example, a
            ' stored version of 0 runs them because strVerD > 0 fails, and so does a stored
            ' version equal to jy.
            If Not (Convert.ToDouble(AppSettings.jy) = 20.17040518 AndAlso strVerD < AppSettings.jy AndAlso strVerD > 0) Then
                UpdateDatabaseSchema(MsCsb)
                UpgradeDatabase()
            End If
        End If

        StatusReporter.SetStatusText("Clearing Connection Pools")

        SqlConnection.ClearAllPools()

        ' The password in this copy is masked before the string appears in the status line or an
        ' exception message. The real string stays in Globals.g_sMirrorConnString.
        Dim LogCsb As New SqlConnectionStringBuilder(Globals.g_sMirrorConnString)
        If LogCsb.Password <> String.Empty Then LogCsb.Password = "********"

        StatusReporter.SetStatusText("Test new connection using connection string:" & LogCsb.ConnectionString)
        WaitForEventTimerTick()
        Application.DoEvents()

        ' This last open shows that the final string works after pools were cleared, and the
        ' connection is closed straight away. Only SqlException is converted here; other
        ' exceptions propagate unchanged.
        Dim mysqlConnection As New SqlConnection(Globals.g_sMirrorConnString)

        Try
            mysqlConnection.Open()
        Catch ex As SqlException
            StatusReporter.SetStatusText("")
            Throw New InvalidOperationException("Can not open database connection. Check the database configuration file:" + LogCsb.ConnectionString, ex)
        End Try

        mysqlConnection.Close()

        StatusReporter.SetStatusText("")

        Return True 'Success

    End Function

    ''' <summary>
    ''' Opens and disposes one connection to test whether the server in the builder can be reached.
    ''' It returns normally on success or on SQL error 4060, and otherwise throws ArgumentException
    ''' with the connection string in its message.
    ''' </summary>
    Private Sub TestServerConnection(e As SqlConnectionStringBuilder)

        Const NIL As String = " could not be found. Please re-enter connection."
        Dim msSqlConn As New SqlConnection(e.ConnectionString)
        Try
            msSqlConn.Open()
        Catch ex As SqlException
            ' Any SqlException, with or without a server name, or any other exception, counts as
            ' failure, except 4060: the server answered but the database does not exist yet, and
            ' InitializeConnectionString creates it next.
            If (String.IsNullOrEmpty(ex.Server)) Then
                Throw New ArgumentException("The specified server" & NIL & vbCrLf & "Connection: " & e.ConnectionString, ex)
            End If
            If ex.Number <> 4060 Then Throw New ArgumentException("Specified server" & NIL & ":" & vbCrLf & "Connection: " & e.ConnectionString, ex)
        Catch ex As Exception
            ' Non-SQL failures, such as a malformed connection string, are rethrown without the
            ' inner exception, so only this message reaches the caller.
            Throw New ArgumentException("Specified server" & NIL & ":" & vbCrLf & "Connection: " & e.ConnectionString)
        Finally
            msSqlConn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Asks the server whether the builder's catalog exists by connecting with the catalog cleared
    ''' and running the looked-up query with the name inserted. The builder is the caller's object
    ''' and is changed in place, then restored at the end. Every failure, including a server that
    ''' cannot be reached, returns False.
    ''' </summary>
    Private Function DatabaseExists(ByVal e As SqlConnectionStringBuilder) As Boolean

        'test that DB in connection string exists.

        Dim strTmp As String = e.InitialCatalog
        DatabaseExists = False

        Try
            ' With InitialCatalog cleared, the connection opens the login's default database, so
            ' the check works before the target database exists.
            e.InitialCatalog = String.Empty

            Dim conn As New SqlConnection(e.ConnectionString)

            Try
                conn.Open()

                Using cmd As SqlCommand = conn.CreateCommand()

                    ' Single quotes in the name are doubled so the name stays inside the SQL
                    ' string literal; for example, Co's becomes Co''s.
                    cmd.CommandText = String.Format(StringLookup.GetString(676566556), strTmp.Replace("'", "''"))
                    cmd.CommandType = CommandType.Text
                    ' ExecuteScalar returns Nothing when no row matches, and CInt(Nothing) is 0,
                    ' so a missing database gives False.
                    Dim DBExists = CInt(cmd.ExecuteScalar())

                    If DBExists = 1 Then
                        DatabaseExists = True
                    Else
                        DatabaseExists = False
                    End If

                End Using

            Finally
                conn.Dispose()
            End Try

        Catch
            DatabaseExists = False
        End Try

        ' This line also runs after the Catch, so the caller's builder gets its catalog back
        ' whatever happened above.
        e.InitialCatalog = strTmp

    End Function

    ''' <summary>
    ''' Sets the recovery model of the database named by Globals.g_sInitialCatalog to full or simple
    ''' by running a looked-up SQL template over Globals.g_sMirrorConnString. It returns True on
    ''' success, and any error is rethrown as a new Exception carrying the original message.
    ''' </summary>
    Friend Function SetDatabaseAccessMode(ByVal FullRecovery As Boolean) As Boolean

        'for post SQL 2003 - just full or simple recovery - 
        'no flags or other settings which are really only for 2000
        Dim MasterDbFilename As String = Globals.g_sInitialCatalog
        Dim strRecovery As String

        ' The template is assembled from several lookup strings, one per line, so a single
        ' String.Format fills the placeholders across all of them.
        Dim sb As StringBuilder = New StringBuilder(StringLookup.GetString(676566564))

        sb.AppendLine()
        sb.AppendLine(StringLookup.GetString(676566743))
        sb.AppendLine(StringLookup.GetString(676566770))
        sb.AppendLine(StringLookup.GetString(676566743))
        sb.AppendLine(StringLookup.GetString(676566678))

        If FullRecovery Then
            strRecovery = "full"
        Else
            strRecovery = "simple"
        End If

        ' {0} is Globals.g_sInitialCatalog and {1} is the recovery model, either "full" or "simple".
        Dim cmdString As String = String.Format(sb.ToString, MasterDbFilename, strRecovery)
        sb = Nothing

        ' Open up a connection
        Dim msSqlConn As New SqlConnection
        Try

            msSqlConn.ConnectionString = Globals.g_sMirrorConnString

            Dim SqlCmd As New SqlCommand
            With SqlCmd

                .CommandText = cmdString
                .Connection = msSqlConn

                msSqlConn.Open()
                .ExecuteNonQuery()

            End With

            SqlCmd = Nothing
            msSqlConn.Close()
            msSqlConn = Nothing

            SetDatabaseAccessMode = True 'Success

        Catch ex As Exception
            If msSqlConn IsNot Nothing Then msSqlConn.Dispose()
            Throw New Exception("Error occurred trying to set DB recovery:  " & ex.Message & vbCrLf & " Please notify the DataMirror program developer.")
        End Try

    End Function

    ''' <summary>
    ''' Creates the database named in the builder's catalog key, with its files under
    ''' Globals.g_sSqlDataPath. It connects with the catalog cleared, because the database does not
    ''' exist yet, and runs the assembled script. It then restores the name and clears connection
    ''' pools so later connections see the new database. Failures also restore the name, then throw
    ''' a new Exception.
    ''' </summary>
    Private Function CreateDatabase(ByVal e As SqlConnectionStringBuilder) As Boolean

        Dim dbName As String = DirectCast(e(StringLookup.GetString(676565707)), String)
        SetDefaultDataPath(e)

        'Load the string into a StringBuilder so we can insert CR into it
        Dim sb As StringBuilder = New StringBuilder(StringLookup.GetString(676566564))

        sb.AppendLine()
        sb.AppendLine(StringLookup.GetString(676566796))
        sb.AppendLine(StringLookup.GetString(676566979))
        sb.AppendLine(StringLookup.GetString(676567039))
        sb.AppendLine(StringLookup.GetString(676566935))
        sb.AppendLine(StringLookup.GetString(676563020))
        sb.AppendLine(StringLookup.GetString(676563066))
        sb.AppendLine(StringLookup.GetString(676563161))

        ' {0} is the database name and {1} is the data folder. SetDefaultDataPath must run first
        ' so that Globals.g_sSqlDataPath is filled in.
        Dim createDBSql As String = String.Format(sb.ToString, dbName, Globals.g_sSqlDataPath)
        sb = Nothing

        Try
            ' The catalog key must be empty while connecting, because opening a connection to a
            ' catalog that does not exist yet fails. Both the success path and the Catch put
            ' dbName back.
            e(StringLookup.GetString(676565707)) = String.Empty
            Dim conn As New SqlConnection(e.ConnectionString)

            Try
                conn.Open()
                Dim cmd As SqlCommand
                cmd = conn.CreateCommand()

                cmd.CommandText = createDBSql
                cmd.ExecuteNonQuery()

            Finally
                conn.Dispose()
            End Try

            e(StringLookup.GetString(676565707)) = dbName
            SqlConnection.ClearAllPools()

            CreateDatabase = True 'Success

        Catch ex As Exception
            e(StringLookup.GetString(676565707)) = dbName
            Throw New Exception("Could not create database  " & ex.Message & StringLookup.GetString(676563195))
        End Try

    End Function

    ''' <summary>
    ''' Runs every SQL script held in ScriptResources in three passes chosen by key suffix: first
    ''' _DBTA, then _DBTI, then _DBTC. Each script gets the data path as {0} and the database name
    ''' as {1}, runs on its own connection, and is counted when it succeeds. SQL error 2714 is
    ''' skipped silently, other SQL errors are logged, and non-SQL exceptions are ignored.
    ''' Successful _DBTA scripts for certain tables set flags that choose follow-up statements,
    ''' which run as one batch at the end; a failure of that batch is thrown.
    ''' </summary>
    Private Function UpdateDatabaseSchema(ByVal e As SqlConnectionStringBuilder) As Boolean

        '  ' Action:       Used to update the database

        Dim CurrentDBaseName As String = DirectCast(e(StringLookup.GetString(676565707)), String)
        SetDefaultDataPath(e)

        Dim bCreateDb As Boolean = False
        Dim bCreateIl As Boolean = False
        Dim bAlterDb1 As Boolean = False
        Dim bAlterDb2 As Boolean = False
        Dim bAlterDb3 As Boolean = False

        Dim bAlterDb4 As Boolean = False

        StatusReporter.SetStatusText("Updating database.")

        Dim itemsChanged As Integer = 0

        Dim resourceManager As ResourceManager = ScriptResources.GetResourceManager()
        ' With createIfNotExists and tryParents both True, the set for the current UI culture is
        ' loaded, falling back through parent cultures. The keys are enumerated in the resource
        ' set's own order and are not sorted, so scripts within one pass must not depend on
        ' running in a given order.
        Dim resources As ResourceSet = resourceManager.GetResourceSet(Thread.CurrentThread.CurrentUICulture, True, True)
        Dim resourceEnumerator As IDictionaryEnumerator = resources.GetEnumerator()

        While resourceEnumerator.MoveNext()

            Dim columnChange As String = resourceEnumerator.Key.ToString()

            If (columnChange.EndsWith("_DBTA")) Then

                ' Drops the first four and the last six characters of the key; for a 16-character
                ' key, the name is characters 5 to 10. A key shorter than 10 characters makes
                ' Substring throw outside the Try, which ends the whole method.
                Dim fileAdded As String = columnChange.Substring(4, Len(columnChange) - 10)

                Dim script As String = resourceEnumerator.Value.ToString()

                Dim scriptBuilder As New StringBuilder
                scriptBuilder.Append(script)

                ' Any brace in a script that is not a placeholder must be doubled, or
                ' String.Format throws FormatException outside the Try.
                Dim formattedScript As String = String.Format(scriptBuilder.ToString(), Globals.g_sSqlDataPath, CurrentDBaseName)

                Try
                    Using connSqlTable As New SqlConnection(Globals.g_sMirrorConnString)
                        connSqlTable.Open()
                        Application.DoEvents()
                        Dim commSqlTable As SqlCommand = connSqlTable.CreateCommand()
                        commSqlTable.CommandText = formattedScript
                        commSqlTable.ExecuteNonQuery()
                        connSqlTable.Close()

                        ' The flags record which table scripts succeeded. A script that failed
                        ' with 2714 leaves its flag False, so the follow-up statements below run
                        ' only for tables created in this run.
                        If (fileAdded = "COMPANY") Then

                            bCreateDb = True

                        ElseIf (fileAdded = "ARMSTD") Then

                            bCreateIl = True

                        ElseIf (fileAdded = StringLookup.GetString(676568256)) Then

                            bAlterDb1 = True

                        ElseIf (fileAdded = StringLookup.GetString(676568654)) Then

                            bAlterDb2 = True
                        ElseIf (fileAdded = "AL") Then

                            bAlterDb3 = True

                        ElseIf (fileAdded = "C") Then
                            bAlterDb4 = True
                        End If

                    End Using

                    itemsChanged = itemsChanged + 1

                Catch exCreatingTable As SqlException

                    Select Case exCreatingTable.Number

                        Case 2714  'Object already exists

                        Case Else  ' An unknown error occurred
                            AddLineToLog(StringLookup.GetString(676563201) & fileAdded & StringLookup.GetString(676563263))
                            AddLineToLog(StringLookup.GetString(676563201) & fileAdded & StringLookup.GetString(676563422) & exCreatingTable.Message)

                    End Select

                Catch ex As Exception

                End Try

            End If

        End While

        ' The count covers only scripts that ran without an exception. With 3 it ends in "3 tables
        ' completed."; with 1, in "1 table completed."
        If itemsChanged > 0 Then

            Dim endResult As String = StringLookup.GetString(676563400) & CStr(itemsChanged) & " table"

            If itemsChanged > 1 Then
                endResult += "s"
            End If
            endResult += " completed."

            AddLineToLog(endResult)

        End If

        itemsChanged = 0

        StatusReporter.SetStatusText("Setting New Table Keys")
        ' Reset rewinds the same enumerator so the next pass reads the resource set from its
        ' start.
        resourceEnumerator.Reset()

        While resourceEnumerator.MoveNext()

            Dim IndexChange As String = resourceEnumerator.Key.ToString()

            If (IndexChange.EndsWith("_DBTI")) Then

                ' Here exactly the five characters of "_DBTI" are dropped: a key
                ' "abcdCOMPANY_DBTI" gives "COMPANY".
                Dim fileAdded As String = IndexChange.Substring(4, Len(IndexChange) - 9)

                Dim script As String = resourceEnumerator.Value.ToString()

                Dim scriptBuilder As New StringBuilder
                scriptBuilder.Append(script)

                Dim formattedScript As String = String.Format(scriptBuilder.ToString(), Globals.g_sSqlDataPath, CurrentDBaseName)

                Try
                    Using connSqlTable As New SqlConnection(Globals.g_sMirrorConnString)
                        connSqlTable.Open()
                        Application.DoEvents()
                        Dim commSqlTable As SqlCommand = connSqlTable.CreateCommand()
                        commSqlTable.CommandText = formattedScript
                        commSqlTable.ExecuteNonQuery()
                    End Using

                    itemsChanged = itemsChanged + 1

                Catch sqlex As SqlException

                    Select Case sqlex.Number

                        Case 2714  'Object already exists

                        Case Else  ' An unknown error occurred
                            AddLineToLog(StringLookup.GetString(676563201) & fileAdded & StringLookup.GetString(676563378))
                            AddLineToLog(StringLookup.GetString(676563201) & fileAdded & StringLookup.GetString(676563422) & sqlex.Message)

                    End Select

                Catch ex As Exception

                End Try

            End If

        End While
        If itemsChanged > 0 Then

            AddLineToLog(StringLookup.GetString(676563400) & CStr(itemsChanged) & " new file(s) completed.")

        End If

        itemsChanged = 0

        StatusReporter.SetStatusText("Adding new column(s).")
        resourceEnumerator.Reset()

        While resourceEnumerator.MoveNext()

            Dim columnChange As String = resourceEnumerator.Key.ToString()

            If (columnChange.EndsWith("_DBTC")) Then

                ' This pass drops four leading and sixteen trailing characters. A key under 20
                ' characters therefore throws here, outside the Try.
                Dim tableChange As String = columnChange.Substring(4, Len(columnChange) - 20)

                Dim script As String = resourceEnumerator.Value.ToString()

                Dim scriptBuilder As New StringBuilder
                scriptBuilder.Append(script)

                Dim formattedScript As String = String.Format(scriptBuilder.ToString(), Globals.g_sSqlDataPath, CurrentDBaseName)

                Try
                    Using connSqlColumn As New SqlConnection(Globals.g_sMirrorConnString)
                        connSqlColumn.Open()
                        Application.DoEvents()
                        Dim commSqlColumn As SqlCommand = connSqlColumn.CreateCommand()
                        commSqlColumn.CommandText = formattedScript
                        commSqlColumn.ExecuteNonQuery()
                        itemsChanged = itemsChanged + 1
                    End Using

                Catch sqlex As SqlException

                    Select Case sqlex.Number

                        Case 2714  'Object already exists

                        Case Else  ' An unknown error occurred
                            AddLineToLog(StringLookup.GetString(676563201) & tableChange & StringLookup.GetString(676563461))
                            AddLineToLog(StringLookup.GetString(676563201) & tableChange & StringLookup.GetString(676563422) & sqlex.Message)

                    End Select

                Catch ex As Exception

                End Try

            End If

        End While
        If itemsChanged > 0 Then

            AddLineToLog(StringLookup.GetString(676563400) & CStr(itemsChanged) & " column(s) completed.")

        End If

        itemsChanged = 0

        StatusReporter.SetStatusText("Updating values for modifyVersion()")
        Dim vScripts As New StringBuilder

        ' Each flag adds its statements to one batch. From here itemsChanged counts statements,
        ' and the batch is sent only when it is above zero.
        If bAlterDb3 Then
            itemsChanged = itemsChanged + 1
            ' The statement embeds AppSettings.jx, so the version text must already be set when
            ' this method runs.
            vScripts.AppendLine(StringLookup.GetString(676563615) & AppSettings.jx & StringLookup.GetString(676563638))
        End If

        If bCreateDb Then
            itemsChanged = itemsChanged + 1
            vScripts.AppendLine(StringLookup.GetString(676563631))
        End If

        If bCreateIl Then
            ' Same rule as the upgrade step in UpgradeDatabase: every AppSettings.kc name gets "Y"
            ' except INC_JRNL_PAY_DIRECT_DEPOSIT, which gets "N".
            For Each colNm As String In AppSettings.kc
                itemsChanged = itemsChanged + 1
                Dim strYesorNo As String = "Y"
                If colNm = "INC_JRNL_PAY_DIRECT_DEPOSIT" Then
                    strYesorNo = "N"
                End If
                vScripts.AppendLine("insert into OptionalData (FlagName, FlagValue) values ('" & colNm & "','" & strYesorNo & "')")
            Next
        End If

        If bAlterDb1 Then
            itemsChanged = itemsChanged + 1
            vScripts.AppendLine(StringLookup.GetString(676568777))
        End If

        If bAlterDb2 Then
            itemsChanged = itemsChanged + 1
            vScripts.AppendLine(StringLookup.GetString(676563713))
        End If

        ' sequence numbers the items of AppSettings.kd from 0 in list order, so the first name
        ' gets 0, the second 1, and so on.
        Dim sequence As Integer = 0
        If bAlterDb4 Then
            For Each itemName As String In AppSettings.kd
                itemsChanged = itemsChanged + 1
                vScripts.AppendLine(StringLookup.GetString(676563944) & CStr(sequence) & StringLookup.GetString(676563900) & itemName & StringLookup.GetString(676563894))
                sequence = sequence + 1
            Next
        End If

        ' For example, the AL flag plus three names in AppSettings.kc with the ARMSTD flag gives
        ' itemsChanged 4 and one batch of four statements.
        If itemsChanged > 0 Then

            AddLineToLog(StringLookup.GetString(676563400) & CStr(itemsChanged) & StringLookup.GetString(676563874))

            Try
                Using conDbSql As New SqlConnection(Globals.g_sMirrorConnString)
                    conDbSql.Open()
                    Dim resCmd As SqlCommand = conDbSql.CreateCommand()
                    resCmd.CommandText = vScripts.ToString
                    resCmd.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                Throw New Exception("Error updating database or version. " & ex.Message)
            End Try

        End If

        Return True 'Success

    End Function

    ''' <summary>
    ''' Sets Globals.g_sSqlDataPath to a folder for database files. It first asks the server through
    ''' a looked-up query and keeps the directory part of the answer. When the answer is empty, it
    ''' reads a registry value under the local machine key for the instance named in
    ''' Globals.g_sDataSource, and when that fails it uses a fixed lookup string. The builder's
    ''' catalog is cleared while connecting and put back at the end.
    ''' </summary>
    Private Sub SetDefaultDataPath(e As SqlConnectionStringBuilder)

        Dim bCurDBName As String = e(StringLookup.GetString(676565707)).ToString()

        e(StringLookup.GetString(676565707)) = String.Empty

        Dim conSqlDb As New SqlConnection(e.ConnectionString)
        Try
            conSqlDb.Open()

            Dim cmdSql As SqlCommand = conSqlDb.CreateCommand

            cmdSql.CommandText = String.Format(StringLookup.GetString(676563980), StringLookup.GetString(676564174))

            Dim DefaultPath As String = String.Empty

            Try
                ' When the query yields no row, ExecuteScalar returns Nothing and ToString throws.
                ' The Catch logs it and leaves DefaultPath empty, which selects the registry route
                ' below.
                DefaultPath = cmdSql.ExecuteScalar().ToString()
            Catch ex As Exception
                AddLineToLog("Notice: Problem determining default path. " & ex.Message & "Setting to empty string.")
            End Try

            Dim DbPath As String = Nothing

            If Not (String.IsNullOrEmpty(DefaultPath)) Then
                ' Substring keeps everything before the last backslash: "D:\SQL\Data\x.mdf" gives
                ' "D:\SQL\Data". An answer with no backslash gives -1, and Substring(0, -1) throws
                ' out of the method through the Finally, skipping the catalog restore at the end.
                Dim i1 As Integer = DefaultPath.LastIndexOf("\")
                DbPath = DefaultPath.Substring(0, i1)
                'Test empty string
                If Not (String.IsNullOrEmpty(DbPath)) Then
                    ' If two backslashes preceded the file name, one remains after the Substring,
                    ' and this removes it.
                    If (DbPath.EndsWith("\", StringComparison.InvariantCulture)) Then
                        DbPath = DbPath.Substring(0, DbPath.Length - 1)
                    End If
                    ' An empty directory part leaves Globals.g_sSqlDataPath unchanged.
                    Globals.g_sSqlDataPath = DbPath
                End If
            Else
                Dim keyInstance As String = StringLookup.GetString(676564281)
                ' The instance name is the text after the last backslash of Globals.g_sDataSource. For
                ' example, "SERVER\INST" gives "INST". With no backslash, LastIndexOf returns -1
                ' and the whole name is used.
                Dim i As Integer = Globals.g_sDataSource.LastIndexOf("\")
                Dim UnicodeInstance As String = Globals.g_sDataSource.Substring(i + 1)
                Dim keyTree As String = keyInstance & "\" & UnicodeInstance & StringLookup.GetString(676564439)
                ' OpenSubKey returns Nothing when the key is missing, and GetValue on Nothing then
                ' throws. In that case, as for a missing value, the Catch uses the fixed fallback
                ' path.
                Dim regSysRng As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(keyTree, False)
                Try
                    Globals.g_sSqlDataPath = regSysRng.GetValue(StringLookup.GetString(676564420)).ToString + StringLookup.GetString(676564466)

                Catch
                    Globals.g_sSqlDataPath = StringLookup.GetString(676564462)
                End Try

            End If

        Finally
            conSqlDb.Dispose()
        End Try

        ' This restore runs only when nothing above threw out of the method.
        e(StringLookup.GetString(676565707)) = bCurDBName

    End Sub

    ''' <summary>
    ''' Makes sure the mirror folder named in the Options table exists. With several rows the last
    ''' one wins, because the loop does not exit early; with none, the looked-up default path is
    ''' used. A failure to create the folder is ignored, so later copies into it report their own
    ''' errors.
    ''' </summary>
    Sub CheckMirroredFilePath()

        Dim dtData As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.OptionsTableAdapter
        dtData.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim FileNamePath As String = StringLookup.GetString(676564455)

        Dim dtFiles As MirroredDataDataSet.OptionsDataTable = dtData.GetOptions

        For Each Row As MirroredDataDataSet.OptionsRow In dtFiles
            FileNamePath = Row.FileMirrorPath
        Next

        If Not System.IO.Directory.Exists(FileNamePath) Then
            Try
                System.IO.Directory.CreateDirectory(FileNamePath)
            Catch
            End Try
        End If

    End Sub
    '================================================================================================
    '================================================================================================

    Sub GetAuditTrailMirrorFlag()

        ' Loads the DataToMirror rows into the shared FilesToMirror table and sets
        ' Globals.g_bMirrorAuditTrail from the row named TRANSACTION_LOG in any letter case. The
        ' name is compared untrimmed, so a stored name with trailing spaces does not match. When
        ' no row matches, the flag keeps its previous value.
        FilesToMirror = FilesToMirrorAdapter.GetFilesToMirror()

        For Each dr As MirroredDataDataSet.DataToMirrorRow In FilesToMirror

            If dr.FileName.ToUpper = "TRANSACTION_LOG" Then
                Globals.g_bMirrorAuditTrail = dr.Mirror 'get mirror flag for audit trail
                Exit For
            End If

        Next

    End Sub

    ''' <summary>
    ''' Copies the version file named by the lookup string from the company folder into the mirror
    ''' folder. An existing copy is deleted first, because File.Copy without overwrite fails when
    ''' the target exists. Each stage raises its own error number with the source "&lt;Copy Version
    ''' To Mirror&gt;": 1 for the first existence check, 2 for the delete, 3 for the copy and 5 for
    ''' the final check. The function returns True only when the copy is present afterwards.
    ''' </summary>
    Public Function CopyVersionToMirror() As Boolean
        ' -------------------------------------------------------------
        ' Purpose: Copies the company's version file into the mirror directory,
        '          replacing any copy that is already there.
        ' -------------------------------------------------------------

        Dim FileName As String = StringLookup.GetString(676564393)
        Dim FullFilename As String = Globals.g_sFileMirrorPath & "\" & FileName
        Dim bFileExists As Boolean

        Try
            bFileExists = File.Exists(FullFilename)

        Catch ex As Exception
            Err.Raise(1, "<Copy Version To Mirror>", "File Does not exist: " & FullFilename & vbCrLf & "Error: " & ex.Message)
            CopyVersionToMirror = False
            Exit Function
        End Try

        If (bFileExists = True) Then

            Try
                File.Delete(FullFilename)

            Catch ex As Exception
                Err.Raise(2, "<Copy Version To Mirror>", "Can't delete file:" & FullFilename & StringLookup.GetString(676564530) & ex.Message)
                CopyVersionToMirror = False
                Exit Function
            End Try

        End If

        Try
            File.Copy(Globals.g_sCompanyFolder & "\" & FileName, FullFilename)
        Catch ex As Exception
            Err.Raise(3, "<Copy Version To Mirror>", "Can't copy file from " & Globals.g_sCompanyFolder & " to " & Globals.g_sFileMirrorPath & "." & vbCrLf & "Error: " & ex.Message)
            CopyVersionToMirror = False
            Exit Function
        End Try

        Try

            bFileExists = File.Exists(FullFilename)

            If bFileExists = False Then
                ' A missing target raises 4 inside this Try, which the Catch below turns into
                ' error 5 with the file name.
                Err.Raise(4, StringLookup.GetString(676564705))
            End If

        Catch ex As Exception
            Err.Raise(5, "<Copy Version To Mirror>", "File Does not exist: " & FullFilename & vbCrLf & "Error: " & ex.Message)
            CopyVersionToMirror = False
            Exit Function
        End Try

        Return True

    End Function

    ' =========================================
    ' ==          Logging subroutines        ==
    ' =========================================
    Public Sub AddLineToLog(ByVal Text As String)

        ' Everything starts off with a time stamp
        Dim LE As New Globals.LogEntry
        ' Queues one log line stamped with the current time, with Globals.g_sLogMillisecondOffset
        ' added to the milliseconds. For example, at 10:00:05.200 with offset "-300" the sum is
        ' -100, so 1000 is added to give 900 and the time steps back to 10:00:04. Only negative
        ' sums are wrapped, so a sum of 1000 or more is stored as it is. Time keeps its own
        ' milliseconds; the adjusted value lives in Millisecond. Failures show a message box
        ' naming the step reached.
        Dim T As Date
        T = Now

        Dim stepNum As Integer = 0 'Used to determine where an error occured 

        Try
            stepNum = 1
            Try
                LE.Millisecond = T.Millisecond + CInt(Globals.g_sLogMillisecondOffset)
            Catch
                ' If Globals.g_sLogMillisecondOffset cannot be converted, 500 ms is used instead.
                LE.Millisecond = 500
            End Try

            stepNum = 2
            If LE.Millisecond < 0 Then
                LE.Millisecond = LE.Millisecond + 1000
                T = T.AddSeconds(-1.0)
            End If

            stepNum = 3
            LE.Time = T

            stepNum = 4
            LE.Text = Text

            stepNum = 5
            ' The entry is only added to Globals.g_alLogQueue here; nothing in this method writes
            ' it out.
            Globals.g_alLogQueue.Add(LE)

            'this should always be done last so we do not slow down the process by waiting
            'for the screen to refresh

            stepNum = 6
            ' DoEvents lets pending window messages run, so the UI can repaint, but it also lets
            ' other event handlers run in the middle of the caller's work.
            Application.DoEvents()

        Catch ex As Exception
            MsgBox("At step" & CStr(stepNum) & StringLookup.GetString(676565607) & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes every row of the named table over Globals.g_sMirrorConnString; the where clause is
    ''' always true. The name is inserted into the SQL text as given, so it must be a plain table
    ''' name. Failures are rethrown with the table name in the message.
    ''' </summary>
    Public Sub ClearTable(ByVal TableName As String)

        Try
            ' Open up a connection
            Using msSqlConn As New SqlConnection(Globals.g_sMirrorConnString)

                msSqlConn.Open()

                Dim SqlCmd As SqlCommand = msSqlConn.CreateCommand

                SqlCmd.CommandText = "delete from " & TableName & " where  not(1=0)"
                SqlCmd.ExecuteNonQuery()

            End Using
        Catch ex As Exception
            Throw New Exception("Error trying clear table: " & TableName & StringLookup.GetString(676565607) & ex.Message)
        End Try

    End Sub
    '================================================================================================
    Public Sub ClearLog()

        ' Empties the transaction log table through its adapter's ClearTransactionLog query.
        ' Errors propagate to the caller.
        Dim TransactionLogTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.Transaction_LogTableAdapter
        TransactionLogTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        ' Clear out the transaction log
        TransactionLogTableAdapter.ClearTransactionLog()

    End Sub

    ' =========================================
    Public Sub SetLastUpdateTime(ByVal Filename As String)
        ' =========================================

        Dim fname As String = Filename.ToUpper.TrimEnd

        ' Stamps Date.Now on the FilesToMirror row whose name matches Filename, then saves the
        ' whole table through FilesToMirrorAdapter, which also sends any other pending row
        ' changes. FilesToMirror must already be loaded. With no match nothing is stamped, Update
        ' still runs, and any error message shows LastUpdatedTime at its default value.
        Dim LastUpdatedTime As Date

        For Each DR As MirroredDataDataSet.DataToMirrorRow In FilesToMirror

            ' The stored names are trimmed and upper-cased before comparing. The caller's name is
            ' upper-cased and trimmed as well.
            If DR.FileName.ToUpper.TrimEnd = fname Then

                DR.LastUpdatedTime = Date.Now
                LastUpdatedTime = DR.LastUpdatedTime

                Exit For
            End If

        Next

        Try

            FilesToMirrorAdapter.Update(FilesToMirror)

        Catch ex As Exception

            Throw New InvalidOperationException("LastUpdateTime not updated in DataToMirror file in file " & Filename &
                StringLookup.GetString(676564772) & Date.Now.ToString() &
                StringLookup.GetString(676564772) & LastUpdatedTime.ToString(), ex)

        End Try

    End Sub

    ''' <summary>
    ''' Disposes the shared FilesToMirror table, ignoring any exception, including the one raised
    ''' when the table was never loaded. The field is not reset; UpdateMirroredFile and
    ''' GetAuditTrailMirrorFlag replace it with a fresh load.
    ''' </summary>
    Public Sub MirrorFile_Dispose()
        Try
            FilesToMirror.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ' =========================================
    Public Function UpdateMirroredFile(ByVal Filename As String) As Boolean

        ' Copies one company file into the mirror folder when it has changed since the last
        ' mirror, or, with Filename "DatatoMirror", every listed file. It reloads FilesToMirror,
        ' checks the source in the company folder, compares its last write time with the row's
        ' LastFileMirrorTime, copies when newer or when the mirror copy is absent, and saves the
        ' new times. It returns False when a single named file is missing or empty, and True in
        ' every other completed case, including when no row matches.
        Dim doMirror As Boolean = False
        Dim bNoFileDelay As Boolean = False

        'Don't carry on if flag is not checked
        If Globals.g_bEnableFileMirror = False Then Return True

        Dim fname As String = Filename.ToUpper

        ' Make copies to mirror files
        FilesToMirror = FilesToMirrorAdapter.GetFilesToMirror()

        For Each DR As MirroredDataDataSet.DataToMirrorRow In FilesToMirror

            fname = DR.FileName.ToUpper.TrimEnd

            ' "DatatoMirror" is matched with exact case, unlike the row names, and selects every
            ' row only when spelled exactly so. Any other Filename selects a row whose trimmed
            ' name equals it in any letter case.
            If fname = Filename.ToUpper Or Filename = "DatatoMirror" Then

                Dim CheckFileName As String = Globals.g_sCompanyFolder & "\" & fname

                If File.Exists(CheckFileName) = False Then

                    ' File does not exist
                    If Filename = "DatatoMirror" Then

                        ' If DatatoMirror.DDB does not exist create it

                        doMirror = True
                    Else
                        ' For one named file, a missing source ends the method with False before
                        ' anything is changed or saved for that row.
                        Return False

                    End If

                Else

                    ' A zero-length source is treated like a missing one.
                    Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(CheckFileName)

                    If fi.Length = 0 Then

                        ' If file exists but does not have any data
                        If Filename = "DatatoMirror" Then

                            ' If DatatoMirror.DDB exists but has no data ' create it

                            doMirror = True
                        Else
                            Return False

                        End If

                    Else

                        doMirror = False

                    End If

                End If

                ' doMirror is True only in the all-rows mode for a missing or empty source. It
                ' leaves that row out of the copy block, so such files are skipped rather than
                ' copied.
                If doMirror = False Then

                    ' Filename here is the caller's argument, so in the all-rows mode this checks
                    ' the mirror folder for a file named DatatoMirror, with the same result for
                    ' every row. A missing mirror copy forces a copy regardless of the times.
                    bNoFileDelay = (File.Exists(Globals.g_sFileMirrorPath & "\" & Filename) = False)
                    Dim New_LastModifiedTime As Date
                    Dim FileLastWriteTime As Date
                    Dim LastModifiedTime As Date

                    'get last modified time for this file
                    Try
                        New_LastModifiedTime = System.IO.File.GetLastWriteTime(CheckFileName)
                    Catch exError As Exception
                        ' Err.Raise throws, so an unreadable write time ends the method with this
                        ' error instead of comparing times.
                        Err.Raise(1, "<UpDate Mirrored File>", exError.Message & vbCrLf & "Error while attempting to read file last modified date for: " & CheckFileName & StringLookup.GetString(676564884))
                    End Try

                    FileLastWriteTime = New_LastModifiedTime
                    ' For example, if the source was written at 10:05 and the row's
                    ' LastFileMirrorTime is 10:00, the file is copied. A write time of 10:00 or
                    ' earlier skips it, unless the mirror copy is missing.
                    LastModifiedTime = DR.LastFileMirrorTime

                    If Filename.ToUpper = StringLookup.GetString(676564915) Then

                        If AppSettings.mwLogDiagnostics Then AddLineToLog("Last file write time: " & LastModifiedTime.ToString)

                        If AppSettings.mwLogDiagnostics Then AddLineToLog("File last written to: " & FileLastWriteTime.ToString)

                    End If
                    '  ' Version 1.0 to later version conversion will set last data written value for file
                    '  ' to empty date value. This will copy files not caught by running the file mirror utility
                    If FileLastWriteTime > LastModifiedTime Or bNoFileDelay = True Then

                        ' LastModifiedTime is recorded even when the row is not set to mirror, so
                        ' the row notes the newest source time seen.
                        DR.LastModifiedTime = New_LastModifiedTime
                        'Update mirror file only
                        If DR.Mirror = True And Globals.g_bEnableFileMirror = True Then

                            ' Globals.g_nAuditTrailCopyState moves from 1 to 2 for the length of
                            ' the copy. After SetLastUpdateTime it is set back to the saved value,
                            ' whatever that was.
                            Dim bAuditFlag As Short = Globals.g_nAuditTrailCopyState
                            If Globals.g_nAuditTrailCopyState = 1 Then
                                Globals.g_nAuditTrailCopyState = 2
                            End If
                            StatusReporter.SetStatusText(StringLookup.GetString(676560904) & Filename & StringLookup.GetString(676560900))
                            Dim BlFileWasCopied As Boolean
                            BlFileWasCopied = CopyFileToMirror(Filename)
                            ' When the file matches this looked-up name, COMPANY.DDB, the version
                            ' file and DataSourceInformation.xml are copied along with it, and
                            ' their results are not checked.
                            If Filename.ToUpper = StringLookup.GetString(676560938) Then
                                StatusReporter.SetStatusText("Copy Company.DDB files to Mirror directory")
                                CopyFileToMirror("COMPANY.DDB")

                                StatusReporter.SetStatusText("Copy Version.DDB files to Mirror directory")
                                CopyFileToMirror(StringLookup.GetString(676561081))

                                StatusReporter.SetStatusText("Copy DataSourceInformation.xml files to Mirror directory")
                                CopyFileToMirror("DataSourceInformation.xml")

                            End If
                            ' uniConst.DDB is compared with exact case against the caller's
                            ' argument. When it matches and Globals.Version is 21 or more,
                            ' RUNSEQ.DDB is copied too.
                            If Filename = "uniConst.DDB" And Globals.Version >= 21 Then
                                'corrects failure to copy file to Mirror directory
                                CopyFileToMirror("RUNSEQ.DDB")
                            End If
                            ' LastFileMirrorTime moves forward only after a copy that reported
                            ' success. A failed copy is therefore tried again on the next call,
                            ' because the source still looks newer.
                            If BlFileWasCopied Then

                                DR.LastFileMirrorTime = New_LastModifiedTime

                            End If
                            ' SetLastUpdateTime already saves the whole table with this row's
                            ' changes. The Update below also covers rows where no copy was
                            ' attempted but whose LastModifiedTime changed.
                            SetLastUpdateTime(DR.FileName)
                            StatusReporter.SetStatusText("")
                            Globals.g_nAuditTrailCopyState = bAuditFlag

                        End If

                        Try

                            FilesToMirrorAdapter.Update(FilesToMirror)

                        Catch ex As Exception
                            Err.Raise(2, "<UpDate Mirrored File>", ex.Message & " File Last Modified : " & New_LastModifiedTime.ToString() & StringLookup.GetString(676564772) &
                                                       DR.LastModifiedTime.ToString() & StringLookup.GetString(676564772) & System.DateTime.Now.ToString())

                        End Try

                    End If

                End If

                ' In single-file mode the loop stops after the first matching row; in the all-rows
                ' mode it goes through every row.
                If Filename <> "DatatoMirror" Then Exit For

            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' Copies Filename from the company folder to the mirror folder, replacing any existing copy,
    ''' and logs each outcome instead of throwing. It deletes the target first, copies, and when the
    ''' target is still absent tries once more with overwrite. It returns False when the source is
    ''' missing or when a check or the second copy fails, and True otherwise.
    ''' </summary>
    Public Function CopyFileToMirror(ByVal Filename As String) As Boolean

        Dim CheckFileName As String = Globals.g_sCompanyFolder & "\" & Filename
        Dim TargetFileName As String = Globals.g_sFileMirrorPath & "\" & Filename
        Dim bFileExists = True

        Try
            bFileExists = File.Exists(CheckFileName)

        Catch ex As Exception
            AddLineToLog("Source file missing: " & Filename & " will not be replicated." & ex.Message)
            Return False
        End Try

        If bFileExists = True Then

            Try
                ' File.Delete does not throw for a missing file, so this Catch covers a locked or
                ' read-only target. In that case the first copy below fails and is logged, and the
                ' retry does not run because the target exists.
                File.Delete(TargetFileName)

            Catch
                'If we cant delete it, it might not be there and could be a 1 minute old version.
                'do not stop the process.
            End Try

            Try

                File.Copy(CheckFileName, TargetFileName)

            Catch ex As Exception
                AddLineToLog(StringLookup.GetString(676561327) & Filename & StringLookup.GetString(676561482) & ex.Message)
            End Try

            Try
                bFileExists = File.Exists(TargetFileName)

            Catch ex As Exception
                AddLineToLog(StringLookup.GetString(676561516) & TargetFileName & StringLookup.GetString(676564530) & ex.Message)
                Return False
            End Try

            ' The retry with overwrite runs only when the target is absent after the first
            ' attempt.
            If bFileExists = False Then

                Try
                    File.Copy(CheckFileName, TargetFileName, True)

                Catch ex As Exception
                    AddLineToLog(StringLookup.GetString(676561327) & Filename & StringLookup.GetString(676561408) & ex.Message)
                    Return False
                End Try

                Try
                    bFileExists = File.Exists(TargetFileName)

                Catch ex As Exception
                    AddLineToLog(StringLookup.GetString(676561463) & TargetFileName & " resulted in an error. " & ex.Message)
                    Return False
                End Try

            End If

            AddLineToLog(StringLookup.GetString(676560904) & Filename & StringLookup.GetString(676560900))
            Application.DoEvents()

            Return True

        Else
            AddLineToLog("File: " & CheckFileName & " Not found.")

            Return False

        End If


    End Function

    ' =========================================
    Public Sub GetOptions()

        ' Copies the first Options row into Globals and AppSettings; with no rows every value
        ' keeps what it had. g_sFileMirrorPath is trimmed of trailing spaces because this module
        ' joins it with "\" and a file name.
        Dim OptionsTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.OptionsTableAdapter
        OptionsTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim OptionsDataTable As MirroredDataDataSet.OptionsDataTable = OptionsTableAdapter.GetOptions

        For Each OptionsDataRow As MirroredDataDataSet.OptionsRow In OptionsDataTable

            Globals.g_bReadAllAuditTrailRecords = OptionsDataRow.ReadAllAuditTrailRecords
            Globals.g_bEnableFileMirror = OptionsDataRow.EnableFileMirror
            Globals.g_sFileMirrorPath = OptionsDataRow.FileMirrorPath.ToString.TrimEnd()
            Globals.g_iTimerInterval = OptionsDataRow.TimerInterval
            Globals.g_iDelayCount = OptionsDataRow.DelayCount
            AppSettings.kf = OptionsDataRow.FullTrxLogging
            AppSettings.mwLogDiagnostics = OptionsDataRow.LogDiagnostics
            AppSettings.kg = OptionsDataRow.DisableApplyChanges
            Exit For

        Next

    End Sub

    ' =========================================
    Public Function fn_Check4Options() As Boolean

        ' Adds a default Options row when the table is empty, so later GetOptions and PutOptions
        ' calls find a row; an existing row is left untouched. It returns True, and adapter errors
        ' propagate to the caller.
        Dim OptionsTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.OptionsTableAdapter
        OptionsTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim OptionsDataTable As MirroredDataDataSet.OptionsDataTable = OptionsTableAdapter.GetOptions

        If OptionsDataTable.Rows.Count = 0 Then

            'None found, so add a record

            Dim OptionsDataRow As MirroredDataDataSet.OptionsRow
            OptionsDataRow = OptionsDataTable.NewOptionsRow
            OptionsDataRow.Index = 1
            OptionsDataRow.ReadAllAuditTrailRecords = True
            OptionsDataRow.EnableFileMirror = True
            OptionsDataRow.FileMirrorPath = StringLookup.GetString(676561559)
            OptionsDataRow.TimerInterval = 500
            OptionsDataRow.DelayCount = 10
            OptionsDataRow.FullTrxLogging = False
            OptionsDataRow.LogDiagnostics = False
            OptionsDataRow.DisableApplyChanges = False
            OptionsDataTable.Rows.Add(OptionsDataRow)

            OptionsTableAdapter.Update(OptionsDataTable)

        End If

        Return True

    End Function

    ' =========================================
    Public Sub PutOptions()

        If Globals.g_bLoadingOptions = True Then Exit Sub 'load in progress. Values haven t been set yet!

        ' The row is read back first so only these columns are overwritten. With an empty table
        ' nothing is written, so fn_Check4Options must have added the row beforehand.
        Dim OptionsTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.OptionsTableAdapter
        OptionsTableAdapter.Connection.ConnectionString = Globals.g_sMirrorConnString

        Dim OptionsDataTable As MirroredDataDataSet.OptionsDataTable = OptionsTableAdapter.GetOptions

        For Each OptionsDataRow As MirroredDataDataSet.OptionsRow In OptionsDataTable

            OptionsDataRow.ReadAllAuditTrailRecords = Globals.g_bReadAllAuditTrailRecords

            OptionsDataRow.EnableFileMirror = Globals.g_bEnableFileMirror
            OptionsDataRow.FileMirrorPath = Globals.g_sFileMirrorPath.ToString

            OptionsDataRow.TimerInterval = Globals.g_iTimerInterval
            OptionsDataRow.DelayCount = Globals.g_iDelayCount
            OptionsDataRow.FullTrxLogging = AppSettings.kf
            OptionsDataRow.LogDiagnostics = AppSettings.mwLogDiagnostics
            OptionsDataRow.DisableApplyChanges = AppSettings.kg
            Exit For

        Next

        OptionsTableAdapter.Update(OptionsDataTable)

    End Sub

    ' =========================================
    Public Function BuildFullFilename(ByVal myName As String) As String

        ' =========================================
        If Globals.g_bEnableFileMirror = True Then
            ' With mirroring enabled, callers get the path of the mirror copy rather than the live
            ' company file. In either case the name is joined to the folder with a single
            ' backslash.
            Return Globals.g_sFileMirrorPath & "\" & myName
        Else
            Return Globals.g_sCompanyFolder & "\" & myName
        End If

    End Function

    ' =========================================
    Public Sub WaitForEventTimerTick()
        ' =========================================
        Globals.g_bStatusTimerTicked = False 'Once timer event starts this will be set to true

        ' Clears Globals.g_bStatusTimerTicked, then blocks the calling thread for one second; the
        ' flag is not read here. Callers follow it with Application.DoEvents so the status text
        ' set just before can be painted.
        System.Threading.Thread.Sleep(1000)

    End Sub

    ''' <summary>
    ''' Query templates that take a database name as {0} for String.Format. A single quote in the
    ''' name must be doubled before formatting, as DatabaseExists does for its own query. The first
    ''' template uses LIKE, so % and _ in the name act as wildcards.
    ''' </summary>
    Public Class Scripts

        Public Const DoesDbExist As String =
            "select 1 from sys.databases where name like '{0}'"

        Public Const MasterDbFilename As String =
            "select 1 filename from sys.sysdatabases where name = '{0}'"


    End Class

End Module
