' Keeps a mirrored database in step with data files in a company folder. Connect fills the
' connection globals, prepares the log, options and company data, loads the DataToMirror file list
' and points fswMirror at the company path. Watcher events and sb_UpdateCurrentRow compare each
' file's write time with the stored one and set g_bFileChanged and per-table hit flags in Globals.
' tmrMirror_Tick waits until files have been idle for TimeBeforeMirroring seconds, then syncs each
' flagged table and clears its flag. tmrStatus_Tick relays StatusReporter changes as events and
' flushes queued log entries to the Transaction_Log table.
Imports System.IO
Imports DataMirrorForPt_Demo.AppFunctions
Imports DataMirrorForPt_Demo.PublicDefinitions
Imports DataMirrorForPt_Demo.MirroredDataDataSet
Imports DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters


Public Class MirrorControl

    ''' <summary>
    ''' Raised by ChangeCurrentState. The values used here are 0 after Connect and StopMirroring, 1
    ''' while mirroring with nothing pending, 2 when a file change is waiting out the idle delay,
    ''' and 3 while ClearAll or a table sync is running.
    ''' </summary>
    Public Event MirrorStateChanged(State As Int16)

    Public Event PTFileChanged(Filename As String)
    ''' <summary>
    ''' Raised once per queued log entry as UpdateTransactionLog adds it to the table, with the text
    ''' already cut to 255 characters; it fires before the batch is saved, so a later failure can
    ''' leave listeners holding entries that never reached the database.
    ''' </summary>
    Public Event LogTransactionAdded(Time As DateTime, Milliseconds As Integer, Text As String)

    ''' <summary>
    ''' These four events are raised only from tmrStatus_Tick, which polls the change flags in
    ''' StatusReporter, so they arrive up to one status interval after the status was set.
    ''' </summary>
    Public Event StatusText(Text As String)
    Public Event StatusProgressInit(MaxValue As Integer)
    Public Event StatusProgressUpdate(Value As Integer)
    Public Event StatusProgressDone()

    ''' <summary>
    ''' Watches the company folder; fswPath sets its path and filter, and fswMirror_Changed handles
    ''' its events. No SynchronizingObject is set, so those events arrive on a thread-pool thread
    ''' rather than the UI thread.
    ''' </summary>
    Friend WithEvents fswMirror As New FileSystemWatcher
    ''' <summary>
    ''' tmrMirror drives the debounce and sync work in tmrMirror_Tick, and tmrStatus relays status
    ''' and flushes the log. Both raise Tick on the UI thread, so their handlers can be re-entered
    ''' through Application.DoEvents unless they disable themselves first.
    ''' </summary>
    Friend WithEvents tmrMirror As New Timer
    Friend WithEvents tmrStatus As New Timer
    ''' <summary>
    ''' Given its connection string in Connect. dtMirroredData is reloaded from it at the start of
    ''' each scan, so rows edited by ClearAll or an earlier scan are read fresh before timestamps
    ''' are compared.
    ''' </summary>
    Private adtMirroredData As DataToMirrorTableAdapter = New DataToMirrorTableAdapter
    Private dtMirroredData As DataToMirrorDataTable
    ''' <summary>
    ''' Taken by fswMirror_Changed, sb_UpdateCurrentRow and ClearAll around each reload and update
    ''' of the file table, so a watcher-thread event cannot overwrite timestamps written by a scan
    ''' on the UI thread, or the reverse.
    ''' </summary>
    Private ReadOnly oMirrorLock As New Object

    ''' <summary>
    ''' Set by Connect to the number of rows in the file list.
    ''' </summary>
    Private iNumFiles As Integer = 0
    ''' <summary>
    ''' Read by tmrMirror_Tick to measure the time between ticks; Connect takes its baseline counter
    ''' and frequency from a separate PerformanceTimer of its own.
    ''' </summary>
    Private ptPerformance As PerformanceTimer = New PerformanceTimer


    ''' <summary>
    ''' Prepares process-wide state before any connection: a 33000-byte unmanaged buffer is
    ''' allocated into Globals.g_lpIMAGEHLP only when none exists yet, so a second MirrorControl
    ''' reuses it; then the database and company-selection flags are reset and the database helper
    ''' is initialized. A failure is written through LogWriter instead of being thrown.
    ''' </summary>
    Public Sub New()

        Dim Path As String = StringLookup.GetString(676469320)

        Try

            If Globals.g_lpIMAGEHLP = IntPtr.Zero Then
                Globals.g_lpIMAGEHLP = System.Runtime.InteropServices.Marshal.AllocHGlobal(33000)
            End If

            Globals.g_bDataBaseInitialized = False
            Globals.g_bOpen2SelectCompany = False
            Globals.g_bCurrentState = 0

            Globals.g_bLog2Screen = False
            DatabaseHelper.InitializeDatabase()

        Catch exError As Exception
            LogWriter.WriteLogAndNotify(Path, exError.Message, SettingsAccess.AppSettings.bDisplayMessages, String.Empty, exError.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Wraps ClearAll, restoring the caller's timer state afterwards, and then forces the mirror
    ''' state to 0 whatever state ClearAll restored.
    ''' </summary>
    Public Sub ClearAllPTData()

        Dim bCurregister As Boolean

        bCurregister = tmrMirror.Enabled

        tmrMirror.Enabled = True
        ClearAll()

        tmrMirror.Enabled = bCurregister

        ChangeCurrentState(0)

    End Sub

    ''' <summary>
    ''' An empty argument falls back to the matching default global; for example Connect("",
    ''' "Books") keeps g_sDfltDataSource, g_sDfltUsername and g_sDfltPassword but uses "Books" as
    ''' the catalog. Every failure, including the wrapped connection-string error, ends in the outer
    ''' Catch, which logs it with sbExtraData and returns normally, so callers see no exception.
    ''' </summary>
    Public Sub Connect(Optional DataSource As String = "",
                       Optional InitialCatalog As String = "",
                       Optional Username As String = "",
                       Optional Password As String = "")

        Dim sbExtraData As Text.StringBuilder
        Dim ptPerformance As PerformanceTimer

        Dim Path As String
        Path = StringLookup.GetString(676469360)
        sbExtraData = New Text.StringBuilder("Connection String Input: ")
        Try

            ' When the security check fails, Connect returns at once with nothing logged and no
            ' connection globals changed.
            If Not StartupSettings.CheckSecurity() Then Exit Sub

            If DataSource = String.Empty Then
                Globals.g_sDefaultDataSource = Globals.g_sDfltDataSource
            Else
                Globals.g_sDefaultDataSource = DataSource
            End If

            If InitialCatalog = String.Empty Then
                Globals.g_sDefaultInitialCatalog = Globals.g_sDfltInitialCatalog
            Else
                Globals.g_sDefaultInitialCatalog = InitialCatalog
            End If

            If Username = String.Empty Then
                Globals.g_sUsername = Globals.g_sDfltUsername
            Else
                Globals.g_sUsername = Username
            End If

            If Password = String.Empty Then
                Globals.g_sPassword = Globals.g_sDfltPassword
            Else
                Globals.g_sPassword = Password
            End If

            ' Starts the status timer at 100 ms so the "Connecting" text reaches StatusText
            ' listeners; tmrStatus_Tick re-enables itself, so it keeps running after Connect
            ' returns.
            StatusReporter.SetStatusText("Connecting to Database...")
            tmrStatus.Interval = 100
            tmrStatus.Enabled = True
            ' The inner handler adds the server, catalog and user to the log details, with the
            ' password masked, before rethrowing as an ArgumentException for the outer Catch.
            Try
                Globals.g_bDataBaseInitialized = InitializeConnectionString()
            Catch arg_exErr As Exception
                StatusReporter.SetStatusText("")
                sbExtraData.Append(Globals.g_sDefaultDataSource)
                sbExtraData.Append(", ")
                sbExtraData.Append(Globals.g_sDefaultInitialCatalog)
                sbExtraData.Append(", ")
                sbExtraData.Append(Globals.g_sUsername)
                sbExtraData.Append(", ")
                sbExtraData.Append("********")

                Throw New ArgumentException("Unable to initialize the Connection String - " &
                                            arg_exErr.Message)
            End Try

            ' Covers InitializeConnectionString returning False instead of throwing; the exception
            ' raised here is caught and logged by the outer Catch.
            If Not Globals.g_bDataBaseInitialized Then
                StatusReporter.SetStatusText("")
                Finalize()
                Throw New InvalidOperationException("InitializeConnectionString Failed")
            End If 'Not g_bDataBaseInitialized

            ' adtMirroredData is reused by every scan and by the watcher handler, so this
            ' assignment is what points them at the configured database.
            adtMirroredData.Connection.ConnectionString = Globals.g_sConnectionString

            ' Resets the invoke, audit-trail, general and pending-check flags so nothing recorded
            ' before this connection is acted on by tmrMirror_Tick.
            Globals.g_bInvokeRequired = False
            tmrMirror.Enabled = False
            tmrMirror.Interval = 500

            Globals.g_bAuditTrailHit = False
            Globals.g_bGeneralHit = False
            Globals.g_bPTDCCheckPending = False
            Globals.g_bPT17040518DBConversionNeeded = False

            StatusReporter.ResetStatus()
            Globals.g_bMirroringActive = False
            Globals.g_bCurrentState = 0
            ' Raises MirrorStateChanged(0) so listeners start from the idle state.
            ChangeCurrentState(Globals.g_bCurrentState)

            StatusReporter.SetStatusText("Checking/Clearing log...")
            ClearLog()

            AddLineToLog("Checking the selected path to ensure valid...")
            CheckMirroredFilePath()

            AddLineToLog("Checking to ensure required options appear as expected...")
            fn_Check4Options()

            AddLineToLog("Setting Options Data...")
            GetOptions()
            SetDatabaseAccessMode(AppSettings.bExclusiveAccess)

            AddLineToLog("Getting options-related data...")
            GetOptionalData()
            ' Set by SelectCompany when the user picked a company before the database was ready;
            ' the choice is applied here, once the connection exists, and the flag is cleared
            ' afterwards so it is applied only once.
            If Globals.g_bOpen2SelectCompany Then
                If fn_GetCompanyData() Then
                    AppSettings.CurrentCompanyPath = Globals.g_sCompanyPath
                Else
                    AppSettings.CurrentCompanyPath = String.Empty
                End If
                'Now set the new passed-in values
                If (AppSettings.SelectedCompanyPath <> String.Empty) Then
                    Globals.g_sCompanyPath = AppSettings.SelectedCompanyPath
                End If
                If (AppSettings.SelectedCompanyName <> String.Empty) Then
                    Globals.g_sCompanyName = AppSettings.SelectedCompanyName
                Else
                    ' Placeholder used when no company name was passed in.
                    Globals.g_sCompanyName = "* UNKNOWN *"
                End If

                UpdateSelectedCompany()

                Globals.g_bOpen2SelectCompany = False
            End If


            '------------------------------------------------------------------------------------------

            If fn_GetCompanyData() Then
                ' When fn_GetCompanyData succeeds the audit trail is only purged, and only when
                ' g_bCurrentFromStart is False; when it fails, g_bUnableToOpenCompany is cleared
                ' and a full SyncAuditTrail(True) runs instead.
                If Not Globals.g_bCurrentFromStart Then
                    AddLineToLog("Copying data to mirrored database...")
                    AuditTrailSync.PurgeOldAuditTrail()
                End If
            Else
                Globals.g_bUnableToOpenCompany = False
                AuditTrailSync.SyncAuditTrail(True)
            End If

            ' A failure to copy the version or checksum is only logged, so connecting continues
            ' without it.
            Try
                CopyVersionToMirror()
            Catch exError As Exception
                AddLineToLog("Failed to update Version and/or DBKey checksum. " & _
                             exError.Message)
            End Try

            If Globals.g_bDChecked Then
                CopyFileToMirror(StringLookup.GetString(676469714))
            End If

            'Get the Audit Trail Mirror Flag
            GetAuditTrailMirrorFlag()

            'Start by calling a routine that gets all the files that need to be watched
            dtMirroredData = adtMirroredData.GetFilesToMirror()
            iNumFiles = dtMirroredData.Count
            ' tmrMirror_Tick counts the ticks spent waiting for files to go idle in this counter.
            Globals.g_nTimeFileIdleCounter = 0

            'Start monitoring the company path for changes
            Globals.g_bFileChanged = False
            ' g_bFileChanged is cleared just before the watcher starts, so only writes seen from
            ' here on count as pending changes.
            fswPath(Globals.g_sCompanyPath)

            ' Baseline for tmrMirror_Tick's timing: g_iStartTick and g_dtLastTick hold the counter
            ' and wall clock of the last tick, g_iTickFrequency converts counter units to seconds,
            ' and the accumulated difference starts at zero.
            ptPerformance = New PerformanceTimer
            Globals.g_iStartTick = ptPerformance.QueryPerformanceCounter()
            Globals.g_dtLastTick = Now
            Globals.g_iTickFrequency = ptPerformance.QueryPerformanceFrequency
            Globals.g_dAccumulatedTicks = 0

            ' The mirror timer stays off; StartMirroring is what enables it and begins processing
            ' changes.
            tmrMirror.Enabled = False

            AddLineToLog("NOTE: For more log messages, selectively choose the Debug checkbox options.")

            StatusReporter.SetStatusText("")

        Catch exError As Exception
            LogWriter.WriteLogAndNotify(Path, exError.Message, SettingsAccess.AppSettings.bDisplayMessages, sbExtraData.ToString, exError.ToString)
        End Try

    End Sub
#Region "fn_DbIsVersion2017040518"
    ''' <summary>
    ''' Returns True when the application expects database version 20.17040518 or later but the
    ''' stored numeric version is positive and older; it then opens frm_V2017040518 without waiting
    ''' and shows a blocking message telling the user to clear the folder. For example,
    ''' DatabaseVersion 20.18 with a stored 20.16 returns True, while a stored value of 0 returns
    ''' False because of the vN &gt; 0 test.
    ''' </summary>
    Public Function fn_DbIsVersion2017040518() As Boolean

        Dim v As String
        Dim vN As Decimal
        Dim frmMessage As frm_V2017040518

        v = String.Empty
        vN = 0

        ReadStoredVersion(v, vN)

        '------------------------------------------------------------------------------------------

        If Convert.ToDouble(AppSettings.DatabaseVersion) >= 20.17040518 Then
            If Convert.ToDouble(vN) < 20.17040518 AndAlso vN > 0 Then

                frmMessage = New frm_V2017040518
                frmMessage.Show()
                frmMessage = Nothing


                MessageBox.Show("Please refer to the instructions provided with this update and delete the entire content in the 'DataMirror' folder before re-launching the DataMirror.", "Database Versions Needs to be Changed", MessageBoxButtons.OK)
                Return True
            End If
        End If

        '------------------------------------------------------------------------------------------

        Return False

    End Function
#End Region
    ''' <summary>
    ''' Refreshes the company-table index cache from the company path plus the CompanyInformation
    ''' file name, then runs a full SyncMirroredFiles pass; the caller's timer state is restored
    ''' afterwards.
    ''' </summary>
    Public Sub ReadAllPTData()

        Dim ptForced As PeachtreeTableNames
        Dim bCurregister As Boolean

        ptForced = New PeachtreeTableNames
        bCurregister = tmrMirror.Enabled

        tmrMirror.Enabled = True
        Globals.g_ptiCoTblCache = Globals.GetIndex(Globals.g_sCompanyPath & "\" & ptForced.CompanyInformation)
        ptForced = Nothing

        AddLineToLog("Reading PT Data...")
        MirrorSyncModule.SyncMirroredFiles()

        tmrMirror.Enabled = bCurregister

    End Sub
    ''' <summary>
    ''' The steps run in this order: the cache is refreshed, sb_UpdateCurrentRow records changed
    ''' timestamps and sets hit flags, the audit trail is synced, and the log lines queued along the
    ''' way are written by UpdateTransactionLog.
    ''' </summary>
    Public Sub sb_CheckAuditTrail()
        Dim ptForced As PeachtreeTableNames
        ptForced = New PeachtreeTableNames
        Globals.g_ptiCoTblCache = Globals.GetIndex(Globals.g_sCompanyPath & "\" & ptForced.CompanyInformation)
        ptForced = Nothing

        AddLineToLog("Reading all Audit Trail changes...")
        sb_UpdateCurrentRow()
        AuditTrailSync.SyncAuditTrail(False)
        AddLineToLog("Copying log data to mirrored database...")
        UpdateTransactionLog()
    End Sub
    ''' <summary>
    ''' Only refreshes the mirrored readers; no timestamps are compared and no hit flags change.
    ''' </summary>
    Public Sub sb_UpdateTables_ChangesOnly()
        Dim bCurregister As Boolean

        bCurregister = tmrMirror.Enabled

        tmrMirror.Enabled = True
        MirrorSyncModule.RefreshMirroredReaders()

        tmrMirror.Enabled = bCurregister

    End Sub

    ''' <summary>
    ''' Each Show method opens its form with ShowDialog, so the call returns only after the user
    ''' closes the form.
    ''' </summary>
    Public Sub ShowDataToMirror()

        Dim frmDTM As MirrorForm

        frmDTM = New MirrorForm
        frmDTM.ShowDialog()

    End Sub

    Public Sub ShowOptionalData()

        Dim frmOD As OptionalDataForm

        frmOD = New OptionalDataForm
        frmOD.ShowDialog()

    End Sub
    Public Sub ShowOptions()
        Dim frmOpt As OptionsForm
        frmOpt = New OptionsForm
        frmOpt.ShowDialog()
    End Sub

    Public Sub ShowJournals2Mirror()

        Dim frmJ2M As JournalMirrorForm

        frmJ2M = New JournalMirrorForm
        frmJ2M.ShowDialog()

    End Sub
    ''' <summary>
    ''' AppSettings.CurrentCompanyPath is set to the path in use before the dialog opens, so
    ''' UpdateSelectedCompany can tell whether it changed. A cancel returns False; before the
    ''' database is initialized the choice is deferred to Connect through g_bOpen2SelectCompany and
    ''' True is returned; otherwise the result of UpdateSelectedCompany is returned.
    ''' </summary>
    Public Function SelectCompany() As Boolean
        Dim frmSelect As CompanySelectForm

        frmSelect = New CompanySelectForm
        AppSettings.CurrentCompanyPath = Globals.g_sCompanyPath

        frmSelect.ShowDialog()

        If Not Globals.g_bDataBaseInitialized Then

            If Globals.g_bUI_Canceled Then
                Return False
            Else
                Globals.g_bOpen2SelectCompany = True
                Return True
            End If

        Else
            If Globals.g_bUI_Canceled Then
                Return False
            Else
                Return UpdateSelectedCompany()
            End If
        End If
    End Function
    ''' <summary>
    ''' Saves the company data, then reads the current company path and name back from the
    ''' CurrentCompany table. Only when that path differs from AppSettings.CurrentCompanyPath does
    ''' it switch: the globals change, the watcher moves to the new folder, all mirrored data is
    ''' cleared, AuditTrailSync's close routine runs, and True is returned. iStep tags a failure
    ''' with progress: 0 up to the retarget, 6 during clearing and closing, 7 after.
    ''' </summary>
    Private Function UpdateSelectedCompany() As Boolean
        Dim iStep As Integer = 0
        Try
            SaveCompanyData()
            Dim daCurrentCompany = New CurrentCompanyTableAdapter
            daCurrentCompany.Connection.ConnectionString = Globals.g_sConnectionString

            ' Trailing padding is trimmed so the comparison with AppSettings.CurrentCompanyPath is
            ' not thrown off by spaces.
            Dim sCurrentCompanyPath As String = daCurrentCompany.GetCurrentCompanyPath().ToString.TrimEnd
            If sCurrentCompanyPath <> AppSettings.CurrentCompanyPath Then
                ' An empty stored path is replaced by the placeholder before it becomes the
                ' watched path.
                If String.IsNullOrEmpty(sCurrentCompanyPath) Then
                    sCurrentCompanyPath = "* UNKNOWN *"
                End If
                Globals.g_sCompanyPath = sCurrentCompanyPath

                Globals.g_sCompanyName = daCurrentCompany.GetCurrentCompanyName().ToString.TrimEnd()

                If String.IsNullOrEmpty(Globals.g_sCompanyName) Then
                    Globals.g_sCompanyName = "* UNKNOWN *"
                End If

                fswPath(Globals.g_sCompanyPath)

                iStep = 6
                ClearAll()
                AuditTrailSync.CloseBtrieve()
                iStep = 7
                Return True
            End If
            Return False
        Catch arg_Ex As Exception
            ' The failure is re-raised through Err.Raise with number 1 and the step reached, so
            ' callers see which part of the switch failed.
            Err.Raise(1,
                      StringLookup.GetString(676469809),
                      "UpdateSelectedCompany Step " & iStep & ": " & arg_Ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sets g_bAppState, raises MirrorStateChanged and pumps messages so a listener's display can
    ''' repaint during long synchronous work. It leaves g_bCurrentState alone; tmrStatus_Tick
    ''' compares the two to raise the event for states written directly elsewhere.
    ''' </summary>
    Private Sub ChangeCurrentState(ByVal State As Int16)

        Globals.g_bAppState = State
        RaiseEvent MirrorStateChanged(Globals.g_bAppState)
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Enables the timer, refreshes the company-table cache and scans every file once so changes
    ''' made while mirroring was off are flagged. The state is written straight into g_bAppState, 2
    ''' when a change is pending and 1 otherwise; the matching MirrorStateChanged comes from the
    ''' next tmrStatus_Tick or tmrMirror_Tick.
    ''' </summary>
    Public Sub StartMirroring()

        Dim ptForced As PeachtreeTableNames

        ptForced = New PeachtreeTableNames

        '------------------------------------------------------------------------------------------

        Globals.g_bMirroringActive = True
        tmrMirror.Enabled = True
        Globals.g_ptiCoTblCache = Globals.GetIndex(Globals.g_sCompanyPath & "\" & ptForced.CompanyInformation)
        ptForced = Nothing

        sb_UpdateCurrentRow()

        If Globals.g_bFileChanged Then
            Globals.g_bAppState = 2
        Else
            Globals.g_bAppState = 1
        End If

    End Sub

    ''' <summary>
    ''' The watcher is left running, so file events still set hit flags and g_bFileChanged while
    ''' stopped; with the timer off nothing acts on them until StartMirroring. State 0 reaches
    ''' listeners through tmrStatus_Tick.
    ''' </summary>
    Public Sub StopMirroring()

        Globals.g_bMirroringActive = False
        tmrMirror.Enabled = False
        Globals.g_bAppState = 0

    End Sub

    Public ReadOnly Property CompanyName() As String
        Get
            Return Globals.g_sCompanyName
        End Get
    End Property

    Public ReadOnly Property CompanyPath() As String
        Get
            Return Globals.g_sCompanyPath
        End Get
    End Property

    Public ReadOnly Property ConnectionString() As String
        Get
            Return Globals.g_sConnectionString
        End Get
    End Property

    Public ReadOnly Property DefaultDataSource() As String
        Get
            Return Globals.g_sDfltDataSource
        End Get

    End Property

    Public ReadOnly Property DefaultInitialCatalog() As String
        Get
            Return Globals.g_sDfltInitialCatalog
        End Get

    End Property

    Public ReadOnly Property Initialized() As Boolean
        Get
            Return Globals.g_bDataBaseInitialized
        End Get
    End Property


    ''' <summary>
    ''' Connect reassigns g_sPassword from its own argument or the default, so a value set here is
    ''' replaced if Connect runs afterwards.
    ''' </summary>
    Public WriteOnly Property Password() As String
        Set(ByVal value As String)
            Globals.g_sPassword = value
        End Set

    End Property


    Public Property TimerEnabled() As Boolean
        Get
            Return tmrMirror.Enabled
        End Get
        Set(ByVal value As Boolean)
            tmrMirror.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' tmrMirror_Tick resets the interval to g_iTickOffset at the end of every tick, so a value set
    ''' here only governs the wait before the next tick.
    ''' </summary>
    Public Property TimerInterval() As Integer
        Get
            Return tmrMirror.Interval
        End Get
        Set(ByVal value As Integer)
            tmrMirror.Interval = value
        End Set
    End Property

    ''' <summary>
    ''' As with Password, Connect overwrites g_sUsername from its argument or the default.
    ''' </summary>
    Public WriteOnly Property Username() As String
        Set(ByVal value As String)
            Globals.g_sUsername = value
        End Set

    End Property

    Public ReadOnly Property Version() As String
        Get
            Return AppSettings.ProgramVersion
        End Get
    End Property

    Public ReadOnly Property DisableApplyChanges() As Boolean
        Get
            Return AppSettings.bDisableApplyChanges
        End Get
    End Property

    ''' <summary>
    ''' Runs for each LastWrite on a watched .ADD file. Under oMirrorLock it reloads the file list,
    ''' finds the first row whose trimmed, upper-cased name equals the event's name, and when the
    ''' file is newer than the stored time saves the new time and sets g_bFileChanged; PTFileChanged
    ''' is raised for a matching row whether or not the time advanced. The table is saved before the
    ''' lock is released.
    ''' </summary>
    Private Sub fswMirror_Changed(ByVal sender As System.Object,
           ByVal e As System.IO.FileSystemEventArgs) Handles fswMirror.Changed

        Dim drMirroredData As DataToMirrorRow
        Dim sFiles As String
        Dim sFullPath As String
        Dim dtFileLastModTime As DateTime
        Dim lFileLastModTime As Long
        Dim lSavedFileLastModTime As Long

        '------------------------------------------------------------------------------------------

        'This routine is called when a change is detected in a watched file.

        sFiles = e.Name.ToUpper
        ' These three names return at once, with no table update, touch time or hit flag.
        If sFiles = StringLookup.GetString(676469920) Then
            Exit Sub
        End If
        If sFiles = StringLookup.GetString(676470097) Then
            Exit Sub
        End If

        If sFiles = StringLookup.GetString(676470084) Then
            Exit Sub
        End If

        SyncLock oMirrorLock
        ' The file list is reloaded on every event so ClearAll resets and scan updates made on the
        ' UI thread are seen.
        dtMirroredData = adtMirroredData.GetFilesToMirror()

        For Each drMirroredData In dtMirroredData
            If drMirroredData.FileName.ToUpper.TrimEnd = sFiles Then
                sFullPath = Globals.g_sCompanyPath & "\" & sFiles
                'Determine the LastWriteTime and get a long value of it for comparison
                dtFileLastModTime = File.GetLastWriteTime(sFullPath)
                ' Both times go through BuildTimestampKey so the comparison is between Long keys
                ' rather than DateTime values.
                lFileLastModTime = MirrorSyncModule.BuildTimestampKey(dtFileLastModTime)
                lSavedFileLastModTime = MirrorSyncModule.BuildTimestampKey(drMirroredData.LastModifiedTime)

                ' Only a strictly newer write counts as a change; an equal or older time leaves
                ' the row and g_bFileChanged as they were.
                If lFileLastModTime > lSavedFileLastModTime Then
                    'Yes, the file changed or its a new file.
                    drMirroredData.LastModifiedTime = dtFileLastModTime
                    Globals.g_bFileChanged = True
                End If

                'Call the User routine (if there is one).
                RaiseEvent PTFileChanged(sFiles)
                ' Only the first matching row is considered.
                Exit For

            End If

        Next

        '------------------------------------------------------------------------------------------
        'Update db
        Try
            ' The whole table is written back even when nothing changed; a failure is rethrown
            ' with the original message appended, on the thread that delivered the event.
            adtMirroredData.Update(dtMirroredData)
        Catch exError As Exception
            Throw New Exception("Lock for mirrored database failed: " & exError.Message)
        End Try

        '------------------------------------------------------------------------------------------

        End SyncLock

        ' The touch time is renewed on every event not returned early, even when no row matched,
        ' which restarts tmrMirror_Tick's idle wait. The hit flag is chosen by name alone, whether
        ' or not the timestamp advanced, and some recognised names have empty branches that set no
        ' flag. Of the flags set here, tmrMirror_Tick reads only the audit trail, adjustment,
        ' attachment, cash book, budget, event log, general and journal serial ones.
        Globals.LastFileTouchTime = Now
        If sFiles = StringLookup.GetString(676470056) Then
            Globals.g_bAddressHit = True
        ElseIf sFiles = StringLookup.GetString(676470234) Then
            Globals.g_bAdjustmentHit = True
        ElseIf sFiles = StringLookup.GetString(676470221) Then
            Globals.g_bAttachmentHit = True
        ElseIf sFiles = StringLookup.GetString(676564359) Then
            Globals.g_bAuditTrailHit = True
        ElseIf sFiles = StringLookup.GetString(676470256) Then
            Globals.g_bBomHistoryHit = True
        ElseIf sFiles = StringLookup.GetString(676470242) Then
            Globals.g_bBomItemsHit = True
        ElseIf sFiles = StringLookup.GetString(676470165) Then
            Globals.g_bBudgetHit = True
        ElseIf sFiles = StringLookup.GetString(676470150) Then
            Globals.g_bCashBookHit = True
        ElseIf sFiles = StringLookup.GetString(676470185) Then
        ElseIf sFiles = StringLookup.GetString(676470361) Then
            Globals.g_bCompanyHit = True
        ElseIf sFiles = StringLookup.GetString(676470348) Then
            Globals.g_bCostHit = True
        ElseIf sFiles = StringLookup.GetString(676470395) Then
        ElseIf sFiles = StringLookup.GetString(676470382) Then
        ElseIf sFiles = StringLookup.GetString(676470289) Then
            Globals.g_bEventLogHit = True
        ElseIf sFiles = StringLookup.GetString(676470276) Then
            Globals.g_bGeneralHit = True
        ElseIf sFiles = StringLookup.GetString(676470326) Then
            Globals.g_bInventoryCostHit = True
        ElseIf sFiles = StringLookup.GetString(676470488) Then
            Globals.g_bJournalSerialHit = True
        ElseIf sFiles = StringLookup.GetString(676470474) Then
        ElseIf sFiles = StringLookup.GetString(676470525) Then
            Globals.g_bLineItemHit = True
        ElseIf sFiles = StringLookup.GetString(676560938) Then
            Globals.g_bPhaseHit = True
        ElseIf sFiles = StringLookup.GetString(676470509) Then
            Globals.g_bTaxCodeHit = True
        ElseIf sFiles = StringLookup.GetString(676470431) Then
            Globals.g_bTaxAuthorityHit = True
        ElseIf sFiles = StringLookup.GetString(676470401) Then
            Globals.g_bTaxTableHit = True
        ElseIf sFiles = StringLookup.GetString(676470452) Then
            Globals.g_bTicketRegisterHit = True
        ElseIf sFiles = StringLookup.GetString(676470437) Then
        ElseIf sFiles = StringLookup.GetString(676470614) Then
            Globals.g_bWorkTicketHit = True
        End If

    End Sub

    ''' <summary>
    ''' Scans every row of the file list under oMirrorLock, compares each file's last write time
    ''' with the stored one, records newer times, sets g_bFileChanged and the per-table hit flag,
    ''' and saves the table. StartMirroring and sb_CheckAuditTrail call it so changes made before
    ''' mirroring started are picked up.
    ''' </summary>
    Private Sub sb_UpdateCurrentRow()

        Dim drMirroredData As DataToMirrorRow
        Dim sFullPath As String

        '------------------------------------------------------------------------------------------

        SyncLock oMirrorLock
        dtMirroredData = adtMirroredData.GetFilesToMirror()


        For Each drMirroredData In dtMirroredData

            Dim sFiles = drMirroredData.FileName.ToUpper.TrimEnd
            sFullPath = Globals.g_sCompanyPath & "\" & sFiles

            Dim dtFileLastModTimeTemp As DateTime = File.GetLastWriteTime(sFullPath)
            Dim lFileLastModTimeTemp As Int64 = MirrorSyncModule.BuildTimestampKey(dtFileLastModTimeTemp)
            Dim lSavedFileLastModTimeTemp As Int64 = MirrorSyncModule.BuildTimestampKey(drMirroredData.LastModifiedTime)

            ' A stored key of 1900010100000000 is treated as no recorded time: the file's current
            ' time is adopted as the baseline so the row is not reported as changed. For example,
            ' a row whose stored time was reset to 1/1/1900 gets the file's own time stored and
            ' sets no flag on this scan.
            If lSavedFileLastModTimeTemp = 1900010100000000 Then
                lSavedFileLastModTimeTemp = lFileLastModTimeTemp
                drMirroredData.LastModifiedTime = dtFileLastModTimeTemp
            End If

            If lFileLastModTimeTemp > lSavedFileLastModTimeTemp Then
                'Yes, the file changed or its a new file.
                drMirroredData.LastModifiedTime = dtFileLastModTimeTemp
                Globals.g_bFileChanged = True

                ' Names without a case are logged as not saved; names with an empty case are
                ' recognised but set no flag.
                Select Case sFiles

                    Case StringLookup.GetString(676470056)
                        Globals.g_bAddressHit = True
                    Case StringLookup.GetString(676470234)
                        Globals.g_bAdjustmentHit = True
                    Case StringLookup.GetString(676470221)
                        Globals.g_bAttachmentHit = True
                    Case StringLookup.GetString(676564359)
                        Globals.g_bAuditTrailHit = True
                    Case StringLookup.GetString(676470256)
                        Globals.g_bBomHistoryHit = True
                    Case StringLookup.GetString(676470242)
                        Globals.g_bBomItemsHit = True
                    Case StringLookup.GetString(676470165)
                        Globals.g_bBudgetHit = True
                    Case StringLookup.GetString(676470150)
                        Globals.g_bCashBookHit = True
                    Case StringLookup.GetString(676470185)
                    Case StringLookup.GetString(676470648)
                    Case StringLookup.GetString(676470361)
                        Globals.g_bCompanyHit = True
                    Case StringLookup.GetString(676470348)
                        Globals.g_bCostHit = True
                    Case StringLookup.GetString(676470395)
                    Case StringLookup.GetString(676470382)
                    Case StringLookup.GetString(676470289)
                        Globals.g_bEventLogHit = True
                    Case StringLookup.GetString(676470276)
                        Globals.g_bGeneralHit = True
                    Case StringLookup.GetString(676470326)
                        Globals.g_bInventoryCostHit = True
                    Case StringLookup.GetString(676564915)
                    Case StringLookup.GetString(676470634)
                    Case StringLookup.GetString(676470488)
                        Globals.g_bJournalSerialHit = True
                    Case StringLookup.GetString(676470474)
                    Case StringLookup.GetString(676470525)
                        Globals.g_bLineItemHit = True
                    Case StringLookup.GetString(676560938)
                        Globals.g_bPhaseHit = True
                    Case StringLookup.GetString(676470509)
                        Globals.g_bTaxCodeHit = True
                    Case StringLookup.GetString(676470431)
                        Globals.g_bTaxAuthorityHit = True
                    Case StringLookup.GetString(676470401)
                        Globals.g_bTaxTableHit = True
                    Case StringLookup.GetString(676470452)
                        Globals.g_bTicketRegisterHit = True
                    Case StringLookup.GetString(676470437)
                    Case StringLookup.GetString(676470614)
                        Globals.g_bWorkTicketHit = True
                    Case Else
                        AddLineToLog(sFiles + " : PT file not saved to database.")

                End Select

            End If

            ' Set for every row, changed or not, so each scan restarts the idle wait that
            ' tmrMirror_Tick measures from LastFileTouchTime.
            Globals.LastFileTouchTime = Now

        Next

        '------------------------------------------------------------------------------------------
        'Update db
        Try
            adtMirroredData.Update(dtMirroredData)
        Catch exError As Exception
            Throw New Exception("Lock for mirrored database failed: " & exError.Message)
        End Try

        '------------------------------------------------------------------------------------------

        End SyncLock

    End Sub
    ''' <summary>
    ''' Raising is switched off while the path changes so no event is delivered half-way through;
    ''' only LastWrite changes to files matching *.ADD are reported. FileSystemWatcher rejects a
    ''' path to a directory that does not exist with an ArgumentException.
    ''' </summary>
    Public Sub fswPath(ByVal Path As String)

        fswMirror.EnableRaisingEvents = False
        fswMirror.Path = Path
        fswMirror.NotifyFilter = NotifyFilters.LastWrite
        fswMirror.Filter = "*.ADD"
        fswMirror.EnableRaisingEvents = True

    End Sub
    ''' <summary>
    ''' Disables itself for the duration so the Application.DoEvents calls inside cannot start a
    ''' nested tick, and re-enables itself at the end; each StatusReporter flag is cleared as its
    ''' event is raised.
    ''' </summary>
    Private Sub tmrStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStatus.Tick

        'Keep this timer disabled while the status updates are processed.
        Dim bDoEvents As Boolean = False
        tmrStatus.Enabled = False

        If StatusReporter.bTextChanged Then
            StatusReporter.bTextChanged = False
            RaiseEvent StatusText(StatusReporter.sText)
            bDoEvents = True
        End If

        If StatusReporter.bMaxChanged Then
            StatusReporter.bMaxChanged = False
            RaiseEvent StatusProgressInit(StatusReporter.nMaxValue)
            bDoEvents = True
        End If

        If StatusReporter.bValueChanged Then
            ' A progress value outside 0 to nMaxValue is held back with bValueChanged still set,
            ' so it is retried each tick; with a maximum of 100, a value of 150 is not relayed
            ' until the maximum grows or the value drops.
            If (StatusReporter.nProgValue >= 0 And _
                     StatusReporter.nProgValue <= StatusReporter.nMaxValue) Then 'make sure no error is thrown if value greater than max or less than min
                StatusReporter.bValueChanged = False
                RaiseEvent StatusProgressUpdate(StatusReporter.nProgValue)
                bDoEvents = True
            End If
        End If

        If StatusReporter.bProgressDone Then
            StatusReporter.bProgressDone = False
            RaiseEvent StatusProgressDone()
            bDoEvents = True
        End If

        If bDoEvents Then Application.DoEvents()

        'Update Mirror Status
        If Globals.g_bAppState <> Globals.g_bCurrentState Then
            ' Picks up states written straight into g_bAppState, such as by StartMirroring and
            ' StopMirroring, and raises MirrorStateChanged for them.
            Globals.g_bCurrentState = Globals.g_bAppState
            ChangeCurrentState(Globals.g_bCurrentState)

        End If

        Application.DoEvents()

        Globals.g_bUpdateLog = True

        ' Queued log lines are written to the database on every tick once connected; an exception
        ' escaping UpdateTransactionLog is ignored so the timer keeps running.
        If Globals.g_bDataBaseInitialized Then
            Try
                UpdateTransactionLog()
            Catch arg_Ex As Exception

            End Try
        End If

        Application.DoEvents()

        tmrStatus.Enabled = True

    End Sub


    ''' <summary>
    ''' Flushes the queued log lines on demand; any exception is ignored.
    ''' </summary>
    Public Sub sb_UpdateTransactionLog_4Svr()
        Try
            UpdateTransactionLog()
        Catch arg_Ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Does nothing while g_bInvokeRequired is set, leaving the timer running. Otherwise it turns
    ''' itself off during its work, so Application.DoEvents inside ChangeCurrentState cannot start a
    ''' nested tick, and re-enables at the end.
    ''' </summary>
    Private Sub tmrMirror_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMirror.Tick

        If Globals.g_bInvokeRequired Then Exit Sub

        tmrMirror.Enabled = False

        Dim bChecked As Boolean
        Dim lPerfCountTime As Int64 = 0
        lPerfCountTime = ptPerformance.QueryPerformanceCounter()
        Dim sTableName As String
        Dim dtNow As DateTime = Now
        Dim dAverageRunTimeMS As Double
        Dim tsTimeSinceLastRun As System.TimeSpan = dtNow.Subtract(Globals.g_dtLastTick)

        ' Elapsed milliseconds by the performance counter since the previous tick: with a
        ' frequency of 1,000,000 and a counter gain of 600,000, this is 600 ms.
        dAverageRunTimeMS = (lPerfCountTime - Globals.g_iStartTick) * 1000.0 / Globals.g_iTickFrequency

        ' When the wall-clock gap is under two seconds, the difference between counter time and
        ' wall-clock time is accumulated; 600 ms measured against 590 ms adds 10 ms. Longer gaps,
        ' such as after the timer was off, are left out.
        If tsTimeSinceLastRun.TotalMilliseconds < 2000 Then
            Globals.g_dAccumulatedTicks += dAverageRunTimeMS - tsTimeSinceLastRun.TotalMilliseconds
        End If
        Globals.g_dtLastTick = dtNow
        Globals.g_iStartTick = lPerfCountTime

        ' Debounce: once a change is pending, nothing is synced until TimeBeforeMirroring seconds
        ' have passed since the last file touch. With a five-second setting and a touch three
        ' seconds ago, only the idle counter grows and the check repeats next tick.
        If Globals.g_bFileChanged Then
            If Globals.g_bAppState = 1 Then ChangeCurrentState(2)
            tsTimeSinceLastRun = Now.Subtract(Globals.LastFileTouchTime)

            If tsTimeSinceLastRun.TotalSeconds >= Globals.TimeBeforeMirroring Then
                Globals.g_nTimeFileIdleCounter = 0
                ' The current state is saved so it can be shown again once the flagged syncs
                ' finish.
                Globals.g_bCurrentState = Globals.g_bAppState

                bChecked = False

                ' Flags are handled in a fixed order; each block shows state 3, runs its sync and
                ' only then clears its flag.
                If Globals.g_bAuditTrailHit Then
                    ChangeCurrentState(3)
                    AuditTrailSync.SyncAuditTrail(False)
                    Globals.g_bAuditTrailHit = False
                    bChecked = True
                End If

                If Globals.g_bAdjustmentHit Then
                    ChangeCurrentState(3)
                    AdjustmentPoster.PostAdjustments()
                    Globals.g_bAdjustmentHit = False
                    bChecked = True
                End If

                If Globals.g_bAttachmentHit Then
                    ChangeCurrentState(3)
                    AttachmentSync.ImportAttachments()
                    Globals.g_bAttachmentHit = False
                    bChecked = True
                End If

                If Globals.g_bCashBookHit Then
                    ChangeCurrentState(3)
                    CashBookRoutines.SyncCashBook()
                    Globals.g_bCashBookHit = False
                    bChecked = True
                End If

                If Globals.g_bBudgetHit Then
                    ChangeCurrentState(3)
                    BudgetSync.ExportBudgetsToServer()
                    Globals.g_bBudgetHit = False
                    bChecked = True
                End If

                ' The named table's status flag is set while the event log import runs and cleared
                ' after it.
                If Globals.g_bEventLogHit Then
                    ChangeCurrentState(3)
                    sTableName = StringLookup.GetString(676568430)
                    SqlTableHelper.SetStatusFlag(True, sTableName)
                    EventLogImporter.ImportEventLog(StringLookup.GetString(676564958))
                    SqlTableHelper.SetStatusFlag(False, sTableName)
                    Globals.g_bEventLogHit = False
                    bChecked = True
                End If

                If Globals.g_bGeneralHit Then
                    ChangeCurrentState(3)
                    MirrorSync.RefreshAllTables()
                    Globals.g_bGeneralHit = False
                    bChecked = True
                End If

                If Globals.g_bJournalSerialHit Then
                    ChangeCurrentState(3)
                    JournalSerialImporter.ImportJournalSerialNumbers(-1)
                    Globals.g_bJournalSerialHit = False
                    bChecked = True
                End If

                ' The saved state is shown again only if at least one sync ran.
                If bChecked Then
                    ChangeCurrentState(Globals.g_bCurrentState)
                End If

                ' Cleared after processing even when the only flags set are ones this method does
                ' not handle.
                Globals.g_bFileChanged = False
            Else
                Globals.g_nTimeFileIdleCounter += 1
            End If
        ElseIf Globals.g_bAppState <> 1 Then
            ' With no pending change, the state is brought back to 1.
            ChangeCurrentState(1)
        End If

        '------------------------------------------------------------------------------------------

        tmrMirror.Interval = Globals.g_iTickOffset
        ' The interval just taken from g_iTickOffset replaces the 500 ms Connect set; a Windows
        ' Forms timer interval must be at least 1.
        tmrMirror.Enabled = True

    End Sub

    ''' <summary>
    ''' Resets the stored file times to 1/1/1900 and calls every module's clear routine, showing
    ''' state 3 meanwhile and restoring the previous state and timer setting afterwards. Only a
    ''' ClearDefaultTables failure is absorbed; any other exception stops the remaining clears.
    ''' </summary>
    Public Sub ClearAll()

        ' A separate adapter is used for the reset and disposed afterwards; the shared
        ' dtMirroredData is then reloaded so scans and watcher events see the reset rows.
        Dim adtDataToMirror As New DataToMirrorTableAdapter
        adtDataToMirror.Connection.ConnectionString = Globals.g_sConnectionString
        Dim dtDataToMirror As DataToMirrorDataTable
        Dim nPreviousState As Short
        Dim drDataToMirror As DataToMirrorRow
        Dim bTimerEnabled As Boolean = tmrMirror.Enabled

        tmrMirror.Enabled = True
        nPreviousState = Globals.g_bAppState
        Globals.g_bCurrentState = nPreviousState
        ChangeCurrentState(3)

        SyncLock oMirrorLock
        dtDataToMirror = adtDataToMirror.GetFilesToMirror()
        For Each drDataToMirror In dtDataToMirror
            drDataToMirror.LastFileMirrorTime = #1/1/1900#
            drDataToMirror.LastModifiedTime = #1/1/1900#
            drDataToMirror.LastUpdatedTime = #1/1/1900#
        Next
        adtDataToMirror.Update(dtDataToMirror)
        dtDataToMirror.Dispose()
        adtDataToMirror.Dispose()

        dtMirroredData = adtMirroredData.GetFilesToMirror()
        End SyncLock

        AuditTrailSync.ClearAuditTrailWithRetry()
        AddressSync.ClearAddressTableWithRetry()
        AttachmentSync.ClearAttachments()
        AdjustmentPoster.ClearAdjustments()
        BomHistorySync.ClearBomHistory()
        BomItemsExporter.ClearBomItemsWithRetry()
        BudgetSync.ClearBudgetTable()
        CashBookRoutines.ClearCashBook()
        ChartExporter.RunImportSteps()
        CompanyExporter.ClearCompanyTables()
        AccountRoutines.ClearAccounts()
        CostImporter.ClearCosts()
        Routines_for_Customers.ClearCustomers()
        EmployeeMirror.ClearEmployeeTables()
        EventLogImporter.ClearEventLog()
        Try
            MirrorSync.ClearDefaultTables()
        Catch
            ' ClearDefaultTables has logged the failure; the other tables are still cleared.
        End Try
        InventoryCostSync.ClearInventoryCosts()
        JobDataSync.ClearJobData()
        Routines_for_JrnlHdr.ClearJrnlHdr()
        JournalMirror.ClearJournalRows()
        JournalSerialImporter.ClearJournalSerialNumbers()
        Routines_for_LineItems.ClearLineItems()
        PhaseMirrorModule.ClearPhaseTable()
        TaxCodeSync.ClearTaxCodes()
        TaxAuthoritySync.ClearTaxAuthorityTable()
        TaxTableImporter.ClearTaxTables()
        TicketRegisterImporter.ClearTicketRegister()
        VendorSync.ClearVendorTables()
        WorkTicketImporter.ClearWorkTicketTables()

        AddLineToLog(StringLookup.GetString(676470765))

        tmrMirror.Enabled = bTimerEnabled
        ChangeCurrentState(nPreviousState)
        Globals.g_bCurrentState = nPreviousState
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Returns at once when the queue is empty, avoiding a database round trip. Otherwise it loads
    ''' the log table, numbers new rows from the current maximum index and saves them in a single
    ''' Update. For example, with a maximum of 41 and three queued entries the new rows get indexes
    ''' 42, 43 and 44.
    ''' </summary>
    Public Sub UpdateTransactionLog()

        If Globals.g_alLogEntries.Count = 0 Then Exit Sub

        Dim sMessage As String
        Dim drLog As Transaction_LogRow
        Dim adtLog As New Transaction_LogTableAdapter
        adtLog.Connection.ConnectionString = Globals.g_sConnectionString
        Dim nIndex As Integer
        Dim dtLog As Transaction_LogDataTable = adtLog.GetTransactionLog()
        nIndex = CInt(adtLog.GetMaxTransactionLogIndex())
        Dim dtTime As DateTime = Now
        sMessage = String.Empty

        Try
            For Each leEntry As Globals.LogEntry In Globals.g_alLogEntries
                drLog = dtLog.NewTransaction_LogRow()
                Try
                    nIndex += 1
                    drLog.TransactionIndex = nIndex
                    dtTime = leEntry.Time
                    drLog.Time = dtTime
                    drLog.Milliseconds = leEntry.Millisecond
                    sMessage = leEntry.Text
                    ' Messages longer than 255 characters are cut to their first 255, and the cut
                    ' text is also what LogTransactionAdded listeners receive.
                    If Len(sMessage) > 255 Then
                        sMessage = sMessage.Substring(0, 255)
                    End If
                    drLog.Message = sMessage
                    dtLog.AddTransaction_LogRow(drLog)
                    RaiseEvent LogTransactionAdded(leEntry.Time, leEntry.Millisecond, sMessage)
                Catch exEntry As Exception
                    ' A failing entry is wrapped with its time, milliseconds, text and the queue
                    ' size, which ends the loop before Update, so no row of this batch is saved.
                    Throw New InvalidOperationException(StringLookup.GetString(676470676) & leEntry.Time.ToString() &
                                                        StringLookup.GetString(676470699) & leEntry.Millisecond.ToString() &
                                                        StringLookup.GetString(676564772) & leEntry.Text &
                                                        StringLookup.GetString(676470691) & CStr(Globals.g_alLogEntries.Count),
                                                        exEntry)
                End Try
            Next
            adtLog.Update(dtLog)
            Exit Sub
        Catch exError As Exception
            LogWriter.WriteLogAndNotify(StringLookup.GetString(676466772),
                                        exError.Message,
                                        SettingsAccess.AppSettings.bDisplayMessages,
                                        StringLookup.GetString(676466815) & CStr(nIndex) &
                                        StringLookup.GetString(676466784) & CStr(dtTime) &
                                        StringLookup.GetString(676466709) & sMessage,
                                        exError.ToString)
            Exit Sub
        Finally
            ' The queue is cleared on success and on failure alike, so entries from a failed batch
            ' are not retried.
            Globals.g_alLogEntries.Clear()
        End Try

    End Sub


End Class
