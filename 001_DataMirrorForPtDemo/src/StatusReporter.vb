''' <summary>
''' Status shared between the mirror routines and MirrorControl. The routines report text, a
''' progress maximum, a progress value and the end of a progress run under many names; each call
''' stores the value and marks it changed, and MirrorControl's status timer (tmrStatus_Tick) raises
''' the matching event and clears the mark.
''' </summary>
Module StatusReporter

    Public sText As String = String.Empty
    Public bTextChanged As Boolean
    Public nMaxValue As Integer
    Public bMaxChanged As Boolean
    Public nProgValue As Integer
    Public bValueChanged As Boolean
    Public bProgressDone As Boolean

    ''' <summary>Clears the text and the progress and marks nothing changed.</summary>
    Public Sub ResetStatus()
        sText = String.Empty
        nMaxValue = 0
        nProgValue = 0
        bTextChanged = False
        bMaxChanged = False
        bValueChanged = False
        bProgressDone = False
    End Sub

    ''' <summary>Shows a status text.</summary>
    Public Sub SetStatusText(ByVal Text As String)
        sText = Text
        bTextChanged = True
    End Sub

    ''' <summary>Starts a progress run from 0 to MaxValue.</summary>
    Public Sub SetProgressBarMaximum(ByVal MaxValue As Integer)
        nMaxValue = MaxValue
        nProgValue = 0
        bMaxChanged = True
    End Sub

    ''' <summary>Moves the progress to Value.</summary>
    Public Sub SetProgressBarValue(ByVal Value As Integer)
        nProgValue = Value
        bValueChanged = True
    End Sub

    ''' <summary>Moves the progress one step on.</summary>
    Public Sub IncrementProgress()
        SetProgressBarValue(nProgValue + 1)
    End Sub

    ''' <summary>Ends the progress run.</summary>
    Public Sub ClearProgressBar()
        bProgressDone = True
    End Sub

    ''' <summary>Starts a progress run with MaxValue, or ends the current one when none is given.</summary>
    Public Sub ResetProgressBar(Optional ByVal MaxValue As Integer = -1)
        If MaxValue < 0 Then
            ClearProgressBar()
        Else
            SetProgressBarMaximum(MaxValue)
        End If
    End Sub

    ''' <summary>Shows a status text; with no text, clears it.</summary>
    Public Sub StaticLogText(Optional ByVal Text As String = "")
        SetStatusText(Text)
    End Sub

    ' The other names of the calls above.
    Public Sub AddLineToGUI(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub ChangeOperation(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub ClearWaitAndAddLine(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub DoWork(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub PrintToMainStatusLine(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub PrintToScreen(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub ReportStatus(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub SetGeneralPurposeCode(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub SetMDFStatusLabel(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub SetStatus(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub SetStatusBarText(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub ShowStatus(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub Status_Update(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub UpdateOperationStatus(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub WriteProgressText(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub sbSetInfo(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub SubStatus2(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub AddToServiceLog(ByVal Text As String)
        SetStatusText(Text)
    End Sub
    Public Sub AddProgressBar(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub ChangeTotalValue(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub DisplayProgressBarValues(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub SetMaxCounter(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub SetProgress(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub SetProgressBarMax(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub SetProgressBarMaxValue(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub SetProgressMaximum(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub SetTotalProgressBarSteps(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub StartTrackbar(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub StartWaitAndShowProgress(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub sbSetProgressBarMax(ByVal MaxValue As Integer)
        SetProgressBarMaximum(MaxValue)
    End Sub
    Public Sub AdvanceTotalProgressBar(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub ChangeCurrentValue(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub IncrementOperationProgress(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub ProgressBar_Update(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub SetProgressValue(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub UpdateProgressBar(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub WaitAndShowProgress(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub sbIncrementProgressBar(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub PrintCounterMessages(ByVal Value As Integer)
        SetProgressBarValue(Value)
    End Sub
    Public Sub ClearCounterMessages()
        ClearProgressBar()
    End Sub
    Public Sub ClearTotalProgressBar()
        ClearProgressBar()
    End Sub
    Public Sub EndWaitAndShowProgress()
        ClearProgressBar()
    End Sub
    Public Sub FinishCurrentOperation()
        ClearProgressBar()
    End Sub
    Public Sub HideProgressBar()
        ClearProgressBar()
    End Sub
    Public Sub ProgressBar_End()
        ClearProgressBar()
    End Sub
    Public Sub RemoveProgressBar()
        ClearProgressBar()
    End Sub
    Public Sub ResetLocalCounter_CreatePayTypesTable()
        ClearProgressBar()
    End Sub
    Public Sub ResetProgress()
        ClearProgressBar()
    End Sub
    Public Sub sbClearProgressBar()
        ClearProgressBar()
    End Sub

End Module
