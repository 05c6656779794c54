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

        Globals.byx = AppSettings.MirroredDataConnectionString
        Globals.bzc = Globals.g_sDfltDataSource
        Globals.bzd = Globals.g_sDfltInitialCatalog
        Globals.bze = Globals.g_sDfltUsername
        Globals.bzf = Globals.g_sDfltPassword

    End Sub

    ''' <summary>
    ''' The server login of sb_InitializeConnString_4Svr (bzg server, bzh catalog, bzi user, bzj
    ''' password) takes the server, catalog and login Connect chose.
    ''' </summary>
    Friend Sub hj()

        Globals.bzg = Globals.bzc
        Globals.bzh = Globals.bzd
        Globals.bzi = Globals.bze
        Globals.bzj = Globals.bzf

    End Sub

    ''' <summary>
    ''' The server picked in ServerSelectionForm (bzb) becomes the server Connect uses.
    ''' </summary>
    Friend Sub hl()

        Globals.bzc = Globals.bzb

    End Sub

End Module
