Namespace Global

    ''' <summary>
    ''' The program's settings (My.Settings of this project) under the name the code reads them by:
    ''' SettingsAccess.AppSettings, or AppSettings alone.
    ''' </summary>
    Friend Module SettingsAccess

        Friend ReadOnly Property AppSettings() As Global.DataMirrorForPt_Demo.My.MySettings
            Get
                Return Global.DataMirrorForPt_Demo.My.Settings
            End Get
        End Property

    End Module

End Namespace

Namespace My

    ''' <summary>
    ''' Settings the code reads under more than one name: each other name reads and writes the one
    ''' setting (or, for DatabaseName, the catalog Connect uses).
    ''' </summary>
    Partial Friend NotInheritable Class MySettings

        'Program version, as text (jx) and as number (jy); SetAppVersion fills both
        Public ReadOnly Property ProgramVersion() As String
            Get
                Return jx
            End Get
        End Property
        Public ReadOnly Property DatabaseVersion() As Decimal
            Get
                Return jy
            End Get
        End Property

        'Options row: LogDiagnostics (mwLogDiagnostics) and DisableApplyChanges (kg)
        Public ReadOnly Property DebugLog() As Boolean
            Get
                Return mwLogDiagnostics
            End Get
        End Property
        Public ReadOnly Property App_Debug_On() As Boolean
            Get
                Return mwLogDiagnostics
            End Get
        End Property
        Public ReadOnly Property bDisableApplyChanges() As Boolean
            Get
                Return kg
            End Get
        End Property

        'Journal start date of the optional data (kh)
        Public ReadOnly Property gdtMirrorCCYSDate() As Date
            Get
                Return kh
            End Get
        End Property
        Public ReadOnly Property StartProcessingDateByEntity() As Date
            Get
                Return kh
            End Get
        End Property

        'Recovery mode of the mirror database (SetDatabaseAccessMode)
        Public ReadOnly Property bExclusiveAccess() As Boolean
            Get
                Return include_MirrorMenuItem
            End Get
        End Property

        'Server, catalog and login of MirroredDataConnectionString: Connect's defaults
        Public ReadOnly Property DefaultDataSource() As String
            Get
                Return New Global.System.Data.SqlClient.SqlConnectionStringBuilder(MirroredDataConnectionString).DataSource
            End Get
        End Property
        Public ReadOnly Property DefaultInitialCatalog() As String
            Get
                Return New Global.System.Data.SqlClient.SqlConnectionStringBuilder(MirroredDataConnectionString).InitialCatalog
            End Get
        End Property
        Public ReadOnly Property DefaultUsername() As String
            Get
                Return New Global.System.Data.SqlClient.SqlConnectionStringBuilder(MirroredDataConnectionString).UserID
            End Get
        End Property
        Public ReadOnly Property DefaultPassword() As String
            Get
                Return New Global.System.Data.SqlClient.SqlConnectionStringBuilder(MirroredDataConnectionString).Password
            End Get
        End Property

        Public ReadOnly Property DatabaseName() As String
            Get
                Return Global.DataMirrorForPt_Demo.Globals.g_sInitialCatalog
            End Get
        End Property

    End Class

End Namespace
