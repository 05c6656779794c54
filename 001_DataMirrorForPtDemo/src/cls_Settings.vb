' Fills a settings object from the product name in SettingsAccess.AppSettings. The two names it
' recognizes get the same root directory, data path and trial limits, and differ only in name,
' identifier text and bIsDemo. Any other name leaves every field at its default: Nothing for
' strings, 0 for counts and False for flags.
Option Explicit On

Public Class cls_Settings
    Public sSoftwareName As String
    Public sIdentifier As String
    Public sRootDirectory As String
    Public sApplicationDataPath As String
    Public iTrialPeriodDays As Integer
    Public iTrialRuns As Integer
    Public iTrialPeriodDays4DLL As Integer
    Public iTrialRuns4DLL As Integer
    Public sContactInfo As String
    Public bByPassSecurity As Boolean
    Public bIsDemo As Boolean

    Public Sub New()
        ' No Case Else, so an unrecognized product name leaves every field unset.
        Select Case SettingsAccess.AppSettings.sProductName
            Case "DataMirrorForPt"
                sSoftwareName = "DataMirrorForPt"
                sIdentifier = "OptEchoVB Plugin - Non commercial use"
                ' Left(..., 2) keeps the drive letter and colon, e.g. "C:", and the data path on
                ' the next line is built under ProgramData on that drive.
                sRootDirectory = Left(Environ("SystemDrive"), 2)
                sApplicationDataPath = sRootDirectory & "\ProgramData\ValleVik"
                iTrialPeriodDays = 30
                iTrialRuns = 10000
                iTrialPeriodDays4DLL = 30
                iTrialRuns4DLL = 10000
                sContactInfo = "Please contact info@vallevik.example."
                bByPassSecurity = False
                bIsDemo = False
            Case "DataMirrorForPt_Demo"
                sSoftwareName = "DataMirrorForPt_Demo"
                sIdentifier = "OptEchoVB Plugin Price Tag - DEMO"
                sRootDirectory = Left(Environ("SystemDrive"), 2)
                sApplicationDataPath = sRootDirectory & "\ProgramData\ValleVik"
                iTrialPeriodDays = 30
                iTrialRuns = 10000
                iTrialPeriodDays4DLL = 30
                iTrialRuns4DLL = 10000
                sContactInfo = "Please contact info@vallevik.example."
                bByPassSecurity = False
                ' bIsDemo is the only flag that differs between the two products; bByPassSecurity
                ' is False in both.
                bIsDemo = True
        End Select
    End Sub

End Class
