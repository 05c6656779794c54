' Checks an entered password against a value TextTransformer derives from the fingerprint and
' identifier in AppState._registration, returning True on an exact match. Otherwise it decodes the
' input with DigitSubstitutionCoder under nine day offsets. When a 25-character result shares its
' first 17 characters with that value, it reloads the registration from the registry and reads a
' type digit from the last character. Types 1 and 3 then raise TrialPeriodDays and TrialRuns
' within caps and write them back.
Namespace SyreRex
Public Class cls_CheckPWD

    Private pwdown As String
    Private pwtype As Byte
    Private pwtrialdays As Integer
    Private pwruns As Integer

    Public Function sb_CheckPassword(ByVal sPWD As String) As Boolean
        Dim pwsel As String
        Dim nt As New DigitSubstitutionCoder
        Dim sFingerprint As String = AppState._registration.FingerPrint
        Dim iDay As Integer
        Dim i As Integer
        Dim bError As Boolean
        Dim iPWDDay As Integer
        Dim iPWDCode As Integer
        Dim sAdd1 As Integer
        Dim sAdd2 As Integer
        Dim ReturnCode As Boolean = False

        Dim enc As New TextTransformer
        pwdown = enc.TransformText(sFingerprint, AppState._registration.Identifier)

        If pwdown = sPWD Then
            ReturnCode = True
        Else
            bError = False
            ' i from 1 to 9 gives offsets -7 to +1: on day 100 of the year, iPWDDay runs from 93
            ' to 101.
            For i = 1 To 9
                iPWDCode = i - 8
                iPWDDay = Today.DayOfYear + iPWDCode
                ' The decoding key adds the calendar year to iPWDDay, so the same day number in
                ' another year decodes differently.
                iDay = Today.DayOfYear + Today.Year + iPWDCode
                pwsel = nt.SubstituteDigits(sPWD, iDay)
                If pwsel.Length = 25 Then
                    If pwdown.Substring(0, 17) = pwsel.Substring(0, 17) Then
                        ' Once the prefix matches, the Exit For below ends the loop whatever the
                        ' type branch decides, so later offsets are not tried.
                        bError = True
                        ' Position 24 holds the type; a non-digit there makes Convert.ToByte throw
                        ' FormatException.
                        pwtype = Convert.ToByte(pwsel.Substring(24, 1))

                        AppState._registration.HideFilePath = AppState._registration.HideFilePath
                        ' Reloading first makes the sums below start from the stored DaysLeft and
                        ' TrialRuns.
                        AppState._registration.ReadRegistry()

                        Select Case pwtype
                            Case 1
                                ' For type 1, characters 17–19 hold the day number, 20–21 the
                                ' added days and 22–23 the added runs.
                                Dim pwtermdays As Integer = Convert.ToInt32(pwsel.Substring(17, 3))
                                If pwtermdays = iPWDDay Then
                                    pwtrialdays = Convert.ToInt32(pwsel.Substring(20, 2))
                                    pwruns = Convert.ToInt32(pwsel.Substring(22, 2))
                                    sAdd1 = pwtrialdays + AppState._registration.DaysLeft
                                    ' The total is capped at the initial allowance plus the added
                                    ' days: with 30 added, 20 left and 14 initial, 50 is cut to
                                    ' 44.
                                    If sAdd1 > AppState._registration.InitialTrialDays + pwtrialdays Then
                                        sAdd1 = AppState._registration.InitialTrialDays + pwtrialdays
                                    End If
                                    AppState._registration.TrialPeriodDays = sAdd1

                                    sAdd2 = pwruns + AppState._registration.TrialRuns
                                    If sAdd2 > AppState._registration.InitialTrialRuns + pwruns Then
                                        sAdd2 = AppState._registration.InitialTrialRuns + pwruns
                                    End If
                                    AppState._registration.TrialRuns = sAdd2
                                    AppState._registration.WriteRegistry()
                                    ReturnCode = True
                                Else
                                    ReturnCode = False
                                End If
                            Case 3
                                ' Type 3 reads its day number from characters 21–23 and adds the
                                ' fixed DLLPeriodDays and DLLRuns instead of values carried in the
                                ' password.
                                Dim pwtermdays As Integer = Convert.ToInt32(pwsel.Substring(21, 3))
                                If pwtermdays = iPWDDay Then
                                    sAdd1 = AppState._registration.DLLPeriodDays + AppState._registration.DaysLeft
                                    If sAdd1 > AppState._registration.DLLPeriodDays + AppState._registration.InitialTrialDays Then
                                        sAdd1 = AppState._registration.DLLPeriodDays + AppState._registration.InitialTrialDays
                                    End If
                                    AppState._registration.TrialPeriodDays = sAdd1

                                    sAdd2 = AppState._registration.DLLRuns + AppState._registration.TrialRuns
                                    If sAdd2 > AppState._registration.DLLRuns + AppState._registration.InitialTrialRuns Then
                                        sAdd2 = AppState._registration.DLLRuns + AppState._registration.InitialTrialRuns
                                    End If
                                    AppState._registration.TrialRuns = sAdd2
                                    AppState._registration.WriteRegistry()
                                    ReturnCode = True
                                Else
                                    ReturnCode = False
                                End If
                        End Select
                    End If
                    If bError = True Then Exit For
                End If
            Next i

            If bError = False Then ReturnCode = False
        End If
        Return ReturnCode
    End Function
End Class
End Namespace
