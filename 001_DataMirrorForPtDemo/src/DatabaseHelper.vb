''' <summary>
''' Fills the connection globals: the defaults from the settings before Connect, the separate
''' server login of sb_InitializeConnString_4Svr, and the server picked in ServerSelectionForm.
''' </summary>
Friend Module DatabaseHelper

    ''' <summary>
    ''' Called once by MirrorControl.New: the connection string and the server, catalog and login
    ''' start from MirroredDataConnectionString; Connect replaces them.
    ''' </summary>
    Friend Sub InitializeDatabase()

        Globals.g_sMirrorConnString = AppSettings.MirroredDataConnectionString
        Globals.g_sDataSource = Globals.g_sDfltDataSource
        Globals.g_sInitialCatalog = Globals.g_sDfltInitialCatalog
        Globals.g_sSqlUsername = Globals.g_sDfltUsername
        Globals.g_sSqlPassword = Globals.g_sDfltPassword

    End Sub

    ''' <summary>
    ''' The server login of sb_InitializeConnString_4Svr (g_sSvrDataSource server, g_sSvrInitialCatalog catalog, g_sSvrUsername user, g_sSvrPassword
    ''' password) takes the server, catalog and login Connect chose.
    ''' </summary>
    Friend Sub sb_CopyServerLogin()

        Globals.g_sSvrDataSource = Globals.g_sDataSource
        Globals.g_sSvrInitialCatalog = Globals.g_sInitialCatalog
        Globals.g_sSvrUsername = Globals.g_sSqlUsername
        Globals.g_sSvrPassword = Globals.g_sSqlPassword

    End Sub

    ''' <summary>
    ''' The server picked in ServerSelectionForm (g_sSelectedServer) becomes the server Connect uses.
    ''' </summary>
    Friend Sub sb_UseSelectedServer()

        Globals.g_sDataSource = Globals.g_sSelectedServer

    End Sub

End Module
