''' <summary>
''' Module fields are set in the order they are declared, so Settings must come first and
''' ApplicationDataPath and Identifier must come before the data file paths that are built from
''' them.
''' </summary>
Module StartupSettings


    '*** General Parameters of the App ***
    '*************************************
    Friend Settings As New cls_Settings
    '   As listed in Settings.settings file

    Friend SoftwareName As String = Settings.sSoftwareName

    Friend Identifier As String = Settings.sIdentifier     'A unique name for your application.
    Friend EmptyValue As String = String.Empty
    Friend ApplicationDataPath As String = Settings.sApplicationDataPath
    ''' <summary>
    ''' If ApplicationDataPath or Identifier is Nothing, VB concatenation treats it as an empty
    ''' string, so the path is still built, just without that part.
    ''' </summary>
    Friend PrimaryDataFile As String = ApplicationDataPath & StringLookup.GetString(676684467) & Identifier & StringLookup.GetString(676684450)
    Friend SecondaryDataFile As String = ApplicationDataPath & StringLookup.GetString(676684637) & Identifier & StringLookup.GetString(676684450)

    Friend TrialPeriodDays As Integer = Settings.iTrialPeriodDays
    Friend TrialRuns As Integer = Settings.iTrialRuns
    Friend TrialPeriodDays4Dll As Integer = Settings.iTrialPeriodDays4DLL
    Friend TrialRuns4Dll As Integer = Settings.iTrialRuns4DLL
    Friend ContactInfo As String = Settings.sContactInfo

    Friend BypassSecurity As Boolean = Settings.bByPassSecurity
    Friend IsDemo As Boolean = Settings.bIsDemo

    ''' <summary>
    ''' Runs the security test of the registration
    ''' </summary>
    ''' <returns>The result of the registration's security test</returns>
    Friend Function CheckSecurity() As Boolean

        Dim iCanRun As Registration = New Registration
        Return iCanRun.TestSecurity

    End Function 'CheckSecurity

End Module
