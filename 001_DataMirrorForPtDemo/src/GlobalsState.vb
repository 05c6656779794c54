''' <summary>
''' Program-wide state of the mirror: the SQL Server connection, the company, the options read from
''' the mirror database, the mirroring flags and the log queue. The code names several of these
''' values more than once; each value is one field here, and its other names are properties that
''' read and write that field.
''' </summary>
Partial Module Globals

#Region "SQL Server connection"
    ''' <summary>
    ''' The mirror database connection string that InitializeConnectionString builds.
    ''' </summary>
    Public g_sMirrorConnString As String = String.Empty

    Public Property g_sConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property ZZZconnection_string As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property sCnString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property SqlConString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property gConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property ConString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property ConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property DBConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property MirrorConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property MirrorDBConnectString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property GC_CONN_STRING As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property gsConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property g_MirroredDataDBConnStr As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property gMirroredDatabaseConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property MirroredDBConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property SQLServerConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property SqlConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property msSqlConnString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property ptConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property sConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property
    Public Property sSQLConnectionString As String
        Get
            Return g_sMirrorConnString
        End Get
        Set(value As String)
            g_sMirrorConnString = value
        End Set
    End Property

    ' The server, catalog and SQL login that Connect chooses and InitializeConnectionString reads
    ' (g_sDataSource, g_sInitialCatalog, g_sSqlUsername, g_sSqlPassword); the defaults come from the settings.
    Public g_sDataSource As String = String.Empty
    Public g_sInitialCatalog As String = String.Empty
    Public g_sSqlUsername As String = String.Empty
    Public g_sSqlPassword As String = String.Empty
    Public Property g_sDefaultDataSource As String
        Get
            Return g_sDataSource
        End Get
        Set(value As String)
            g_sDataSource = value
        End Set
    End Property
    Public Property g_sDefaultInitialCatalog As String
        Get
            Return g_sInitialCatalog
        End Get
        Set(value As String)
            g_sInitialCatalog = value
        End Set
    End Property
    Public Property g_sUsername As String
        Get
            Return g_sSqlUsername
        End Get
        Set(value As String)
            g_sSqlUsername = value
        End Set
    End Property
    Public Property g_sPassword As String
        Get
            Return g_sSqlPassword
        End Get
        Set(value As String)
            g_sSqlPassword = value
        End Set
    End Property
    Public ReadOnly Property g_sDfltDataSource As String
        Get
            Return AppSettings.DefaultDataSource
        End Get
    End Property
    Public ReadOnly Property g_sDfltInitialCatalog As String
        Get
            Return AppSettings.DefaultInitialCatalog
        End Get
    End Property
    Public ReadOnly Property g_sDfltUsername As String
        Get
            Return AppSettings.DefaultUsername
        End Get
    End Property
    Public ReadOnly Property g_sDfltPassword As String
        Get
            Return AppSettings.DefaultPassword
        End Get
    End Property

    ''' <summary>The server that answered the connection test (set by InitializeConnectionString or ServerSelectionForm).</summary>
    Public g_sSelectedServer As String = String.Empty
    ' The separate server login of sb_InitializeConnString_4Svr: server, catalog, user, password.
    Public g_sSvrDataSource As String = String.Empty
    Public g_sSvrInitialCatalog As String = String.Empty
    Public g_sSvrUsername As String = String.Empty
    Public g_sSvrPassword As String = String.Empty
    ''' <summary>The SQL Server data folder used in the create-database scripts.</summary>
    Public g_sSqlDataPath As String = String.Empty
    Public COM_Company_ID As String = String.Empty
    Public Property Database As String
        Get
            Return g_sInitialCatalog
        End Get
        Set(value As String)
            g_sInitialCatalog = value
        End Set
    End Property
#End Region

#Region "Company"
    ''' <summary>The folder of the selected company's data files.</summary>
    Public g_sCompanyFolder As String = String.Empty
    ''' <summary>The selected company's name.</summary>
    Public g_sCompanyTitle As String = String.Empty

    Public Property g_sCompanyPath As String
        Get
            Return g_sCompanyFolder
        End Get
        Set(value As String)
            g_sCompanyFolder = value
        End Set
    End Property
    Public Property g_sCompanyName As String
        Get
            Return g_sCompanyTitle
        End Get
        Set(value As String)
            g_sCompanyTitle = value
        End Set
    End Property

    ' The importers choose between the company folder and another folder by a flag. The flags are
    ' off, and each name for the company folder reads g_sCompanyFolder.
    Public UseAlternatePath As Boolean
    Public UseBtrSQLStraightPath As Boolean
    Public bUseWorksOnPath As Boolean
    Public ThisMachineIsNotLive As Boolean
    Public gTerminalServicesCapabilities As Boolean
    Public IsFileServer As Boolean
    Public UseLocalPTDB As Boolean
    Public UseRemoteCopyDirectory As Boolean
    Public UseTestData As Boolean
    Public UseTestPath As Boolean
    Public isSQLTest As Boolean
    Public gbIsTest As Boolean
    Public GlobalPervasiveOn As Boolean
    Public OptionOpenExclusiveModeAddEditDeleteRecords As Boolean
    Public AlternatePath As String = String.Empty
    Public LocalPath As String = String.Empty
    Public sWorksOnPath As String = String.Empty
    Public GlobalPath As String = String.Empty
    Public gTerminalServicesRootFolder As String = String.Empty
    Public FileServerAppObjPath As String = String.Empty
    Public LocalPTDBEnginePath As String = String.Empty
    Public CopyDirectoryRemote As String = String.Empty
    Public TestDataFilesPath As String = String.Empty
    Public TestDataPath As String = String.Empty
    Public pervasiveTestLocation As String = String.Empty
    Public gsCompanyDataPath As String = String.Empty
    Public p_ptPath As String = String.Empty
    Public UsersFilePath As String = String.Empty
    Public ReadOnly Property CompanyPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property sSecondPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property sDataFilesPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property GlobalDrivePath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property gMirrorForPtPath1 As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property LocalAppObjPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property ServerPTDBEnginePath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property CopyDirectoryBase As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property DataFilesPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property DataPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property pervasiveLocation As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property gsLocalCompanyDirectory As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property m_ptPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property ApplicationPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property
    Public ReadOnly Property ConnectBasemPath As String
        Get
            Return g_sCompanyFolder
        End Get
    End Property

    ' Path pieces: the data files sit directly in the folder.
    Public Const PVFolder As String = ""
    Public Const FolderDelimiter As String = "\"
    Public Const PATH_SEPARATOR As String = "\"
    Public Const beginfilesepchar As String = "\"

    ''' <summary>
    ''' The accounting program's data version. Btrieve.btOpen gives it to each slot; the record
    ''' classes and importers choose their layouts by it. Its other names read the same value.
    ''' </summary>
    Public Version As Double
    Public ReadOnly Property AppVersionNumeric As Double
        Get
            Return Version
        End Get
    End Property
    Public ReadOnly Property App_DatVersionNumber As Double
        Get
            Return Version
        End Get
    End Property
    Public ReadOnly Property gPtversion As Double
        Get
            Return Version
        End Get
    End Property
    Public ReadOnly Property dProductVersion As Double
        Get
            Return Version
        End Get
    End Property
    Public ReadOnly Property SystemVersion As Double
        Get
            Return Version
        End Get
    End Property

    ''' <summary>
    ''' The cache index of a company table file: the file's position in the company's list of
    ''' files, or -1 when the file is not there.
    ''' </summary>
    Public g_ptiCoTblCache As Integer = -1
    Public Function GetIndex(ByVal sFullFileName As String) As Integer
        Dim sFolder As String = IO.Path.GetDirectoryName(sFullFileName)
        If String.IsNullOrEmpty(sFolder) OrElse Not IO.Directory.Exists(sFolder) Then Return -1
        Return Array.IndexOf(IO.Directory.GetFiles(sFolder), sFullFileName)
    End Function
#End Region

#Region "Options (the Options and OptionalData rows)"
    ' Options row: ReadAllAuditTrailRecords, EnableFileMirror, FileMirrorPath, TimerInterval,
    ' DelayCount; OptionsForm shows them under the second set of names.
    Public g_bReadAllAuditTrailRecords As Boolean
    Public g_bEnableFileMirror As Boolean
    Public g_sFileMirrorPath As String = String.Empty
    Public g_iTimerInterval As Integer
    Public g_iDelayCount As Integer
    Public Property Mirror_Update_Sprocs As Boolean
        Get
            Return g_bReadAllAuditTrailRecords
        End Get
        Set(value As Boolean)
            g_bReadAllAuditTrailRecords = value
        End Set
    End Property
    Public Property Show_DataToMirror_Tab As Boolean
        Get
            Return g_bEnableFileMirror
        End Get
        Set(value As Boolean)
            g_bEnableFileMirror = value
        End Set
    End Property
    Public Property ELVOTIA_Mirror_Folder As String
        Get
            Return g_sFileMirrorPath
        End Get
        Set(value As String)
            g_sFileMirrorPath = value
        End Set
    End Property
    Public Property Grid_Col_Len As Integer
        Get
            Return g_iTimerInterval
        End Get
        Set(value As Integer)
            g_iTimerInterval = value
        End Set
    End Property
    Public Property Grid_Alert_Minutes As Integer
        Get
            Return g_iDelayCount
        End Get
        Set(value As Integer)
            g_iDelayCount = value
        End Set
    End Property
    ''' <summary>True while OptionsForm fills its controls.</summary>
    Public loadingScreen As Boolean
    Public summaryNeedsUpdate As Boolean
    ''' <summary>True while the options are being loaded, so PutOptions does not write them.</summary>
    Public g_bLoadingOptions As Boolean
    ''' <summary>True while the optional data is being loaded, so PutOptionalData does not write it.</summary>
    Public g_bLoadingOptionalData As Boolean

    ' OptionalData row: the Include flags and the starting period; the importers read them under
    ' the second set of names.
    Public g_bIncludeChartHistory As Boolean
    Public g_bIncludeChartPurgeData As Boolean
    Public g_bIncludeCustomerHistory As Boolean
    Public g_bIncludeEmployeeDirectDepositData As Boolean
    Public g_bIncludeEmployeeEEDetail As Boolean
    Public g_bIncludeEmployeeERDetail As Boolean
    Public g_bIncludeEmployeePayInfo As Boolean
    Public g_bIncludeEmployeePayrollDetail As Boolean
    Public g_bIncludeJrnlHdrDirectDeposit As Boolean
    Public g_bIncludeLineItemAttributes As Boolean
    Public g_bIncludeLineItemComponents As Boolean
    Public g_bIncludeLineItemHistory As Boolean
    Public g_bIncludeLineItemPriceLevels As Boolean
    Public g_bIncludeVendorHistory As Boolean
    Public g_bIncludeAttachments As Boolean
    Public g_bIncludeBudgets As Boolean
    Public g_nStartingPeriod As Byte
    Public ReadOnly Property MirrorChartHistory As Boolean
        Get
            Return g_bIncludeChartHistory
        End Get
    End Property
    Public ReadOnly Property MirrorChartPurgeData As Boolean
        Get
            Return g_bIncludeChartPurgeData
        End Get
    End Property
    Public ReadOnly Property gbKeepHistory As Boolean
        Get
            Return g_bIncludeCustomerHistory
        End Get
    End Property
    Public ReadOnly Property employeeDefaultLoadDirectDeposit As Boolean
        Get
            Return g_bIncludeEmployeeDirectDepositData
        End Get
    End Property
    Public ReadOnly Property employeeDefaultLoadEmployee As Boolean
        Get
            Return g_bIncludeEmployeeEEDetail
        End Get
    End Property
    Public ReadOnly Property employeeDefaultLoadSupplyCompANDEmpl As Boolean
        Get
            Return g_bIncludeEmployeeERDetail
        End Get
    End Property
    Public ReadOnly Property employeeDefaultLoadPayInfo As Boolean
        Get
            Return g_bIncludeEmployeePayInfo
        End Get
    End Property
    Public ReadOnly Property employeeDefaultLoadProcessPayroll As Boolean
        Get
            Return g_bIncludeEmployeePayrollDetail
        End Get
    End Property
    Public ReadOnly Property bJournalDocumentImages As Boolean
        Get
            Return g_bIncludeJrnlHdrDirectDeposit
        End Get
    End Property
    Public ReadOnly Property GetLineItemAttributes As Boolean
        Get
            Return g_bIncludeLineItemAttributes
        End Get
    End Property
    Public ReadOnly Property GetComponents As Boolean
        Get
            Return g_bIncludeLineItemComponents
        End Get
    End Property
    Public ReadOnly Property GetHistory As Boolean
        Get
            Return g_bIncludeLineItemHistory
        End Get
    End Property
    Public ReadOnly Property GetPriceLevels As Boolean
        Get
            Return g_bIncludeLineItemPriceLevels
        End Get
    End Property
    Public ReadOnly Property gFullMirrorHistory As Boolean
        Get
            Return g_bIncludeVendorHistory
        End Get
    End Property
    Public ReadOnly Property App_DataStart As Short
        Get
            Return g_nStartingPeriod
        End Get
    End Property
    ''' <summary>Vendors are read in full (not only the fields of the vendor table).</summary>
    Public gFullmirror As Boolean = True
    Public BulkCopyTaxTableDetail As Boolean = True
    ''' <summary>The audit trail mirror flag of the DataToMirror table.</summary>
    Public g_bMirrorAuditTrail As Boolean
    ''' <summary>The audit trail copy state while files are copied (1 pending, 2 copying).</summary>
    Public g_nAuditTrailCopyState As Short
    Public gbCopyToMirror As Boolean = True
#End Region

#Region "Mirroring state"
    Public g_lpIMAGEHLP As IntPtr
    Public g_bDataBaseInitialized As Boolean
    Public g_bOpen2SelectCompany As Boolean
    Public g_bCurrentState As Short
    Public g_bAppState As Short
    Public g_bLog2Screen As Boolean
    Public g_bInvokeRequired As Boolean
    Public g_bMirroringActive As Boolean
    Public g_bCurrentFromStart As Boolean
    Public g_bDChecked As Boolean
    Public g_bUnableToOpenCompany As Boolean
    Public g_bPTDCCheckPending As Boolean
    Public g_bPT17040518DBConversionNeeded As Boolean
    Public g_bUpdateLog As Boolean
    Public g_bFileChanged As Boolean
    ''' <summary>Set when a dialog was cancelled (CompanySelectForm).</summary>
    Public g_bUI_Canceled As Boolean
    ''' <summary>Set by the status timer's first tick (WaitForEventTimerTick).</summary>
    Public g_bStatusTimerTicked As Boolean
    Public g_nTimeFileIdleCounter As Integer
    Public g_iStartTick As Long
    Public g_iTickFrequency As Long
    Public g_dtLastTick As Date
    Public g_dAccumulatedTicks As Double
    ''' <summary>The mirror timer's interval after its first tick, in milliseconds.</summary>
    Public g_iTickOffset As Integer = 500
    Public LastFileTouchTime As Date = Now
    ''' <summary>Seconds without file changes before the changed files are mirrored.</summary>
    Public TimeBeforeMirroring As Double = 5

    ' Which kinds of company file changed since the last mirror run.
    Public g_bAuditTrailHit As Boolean
    Public g_bGeneralHit As Boolean
    Public g_bAddressHit As Boolean
    Public g_bAdjustmentHit As Boolean
    Public g_bAttachmentHit As Boolean
    Public g_bBomHistoryHit As Boolean
    Public g_bBomItemsHit As Boolean
    Public g_bBudgetHit As Boolean
    Public g_bCashBookHit As Boolean
    Public g_bCompanyHit As Boolean
    Public g_bCostHit As Boolean
    Public g_bEventLogHit As Boolean
    Public g_bInventoryCostHit As Boolean
    Public g_bJournalSerialHit As Boolean
    Public g_bLineItemHit As Boolean
    Public g_bPhaseHit As Boolean
    Public g_bTaxAuthorityHit As Boolean
    Public g_bTaxCodeHit As Boolean
    Public g_bTaxTableHit As Boolean
    Public g_bTicketRegisterHit As Boolean
    Public g_bWorkTicketHit As Boolean

    ' The tables MirrorSyncModule updates in the current run.
    Public g_blnUpdateInProgress As Boolean
    Public g_intUpdateSpeed As Short
    Public g_dtmLastUpdateTime As Date
    Public g_blnUpdateAllTables As Boolean
    Public g_blnUpdateAccounts As Boolean
    Public g_blnUpdateAddresses As Boolean
    Public g_blnUpdateAdjustments As Boolean
    Public g_blnUpdateAttachments As Boolean
    Public g_blnUpdateAuditTrail As Boolean
    Public g_blnUpdateBomHistory As Boolean
    Public g_blnUpdateBomItems As Boolean
    Public g_blnUpdateBudgets As Boolean
    Public g_blnUpdateCashBook As Boolean
    Public g_blnUpdateCosts As Boolean
    Public g_blnUpdateCustomer As Boolean
    Public g_blnUpdateEventLog As Boolean
    Public g_blnUpdateInventoryCosts As Boolean
    Public g_blnUpdateJobs As Boolean
    Public g_blnUpdateJournalSerials As Boolean
    Public g_blnUpdatePhases As Boolean
    Public g_blnUpdateTaxAuthorities As Boolean
    Public g_blnUpdateTaxCodes As Boolean
    Public g_blnUpdateTaxTables As Boolean
    Public g_blnUpdateTicketRegister As Boolean
    Public g_blnUpdateWorkTickets As Boolean

    ' What the last clear found in the mirror database.
    Public gbMirrorDataExists As Boolean
    Public gbBomHistoryExists As Boolean
    Public gbBomItemsExists As Boolean
    Public gbCostDataExists As Boolean
    Public gbDataExistsChgOrder As Boolean
    Public gbDataExistsPhase As Boolean
    Public gbDataExistsTermRegister As Boolean
    Public gbDataExistsWT_Hdr As Boolean
    Public gbTaxAuthorityDataExists As Boolean
    Public gbTaxCodeDataExists As Boolean
    Public gbTaxTableExists As Boolean

    ''' <summary>Open state of the audit trail file (AuditTrailSync).</summary>
    Public BtrieveIsOpen As Boolean
    ''' <summary>The audit trail is read whole, not only its last six months.</summary>
    Public Aberto As Boolean
#End Region

#Region "Activity log"
    ''' <summary>One line of the activity log: when, and what.</summary>
    Public Class LogEntry
        Public Time As Date
        Public Millisecond As Integer
        Public Text As String
    End Class

    ''' <summary>Log lines waiting for MirrorControl's status timer (AddLineToLog fills it).</summary>
    Public g_alLogQueue As New List(Of LogEntry)
    Public ReadOnly Property g_alLogEntries As List(Of LogEntry)
        Get
            Return g_alLogQueue
        End Get
    End Property
    ''' <summary>Milliseconds added to each log line's time stamp.</summary>
    Public g_sLogMillisecondOffset As String = "0"
#End Region

#Region "Constants"
    ' The group a record takes in a sync run; also the start of its log line.
    Public Const RECORD_TITLE_ADDED As String = "Added: "
    Public Const RECORD_TITLE_UPDATED As String = "Updated: "
    Public Const RECORD_TITLE_DELETED As String = "Deleted: "
    Public Const RECORD_TITLE_UNCHANGED As String = "Unchanged: "
    Public Const ATTRIBUTE_TYPE_PRIMARY As String = "P"
    Public Const ATTRIBUTE_TYPE_SECONDARY As String = "S"
    ''' <summary>The action that reloads all tax authorities (TaxAuthoritySync), in place of one ID.</summary>
    Public Const PICK_FIRST_ALWAYS As String = "ALL"
    ''' <summary>Ends a string key, so the key matches the ID literally.</summary>
    Public Const PICK_LITERAL_NUMERIC_MATCH_ENTRY As String = vbNullChar
    Public Const App_Null_Character As String = vbNullChar
    ''' <summary>The action that rebuilds all vendors (VendorSync), in place of one vendor ID.</summary>
    Public Const UPDATE_ALL_VENDORS As String = "ALL"
    Public Const App_MirrorFileAccessError As String = "Error: unable to open the mirror file. Status "
    Public Const STITLE As String = "Updating the mirror database"
#End Region

End Module

''' <summary>
''' Names of journal tables in the mirror database.
''' </summary>
Friend NotInheritable Class AppTableName
    Friend Const msJrnlHdr As String = "JrnlHdr"
End Class

''' <summary>
''' The job files JobDataSync reads, and the action that reads all of them. The file names stand
''' behind the hidden strings (PeachtreeTableNames.Job and StatusCode), which a constant cannot
''' read, so they are empty here.
''' </summary>
Friend NotInheritable Class ObjectNames
    Friend Const BP_JobFileName As String = ""
    Friend Const BP_StatusCodeFileName As String = ""
    Friend Const BP_GetAll As String = "ALL"
End Class
