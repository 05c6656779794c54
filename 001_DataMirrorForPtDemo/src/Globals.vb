''' <summary>
''' Status and progress under the names the import routines call; each hands on to StatusReporter,
''' whose values MirrorControl's status timer raises as events.
''' </summary>
Partial Module Globals

    Friend Sub UpdateStatus(ByVal Text As String)
        StatusReporter.SetStatusText(Text)
    End Sub

    Friend Sub reportProgressFileBuffer(ByVal MaxValue As Integer)
        StatusReporter.SetProgressBarMaximum(MaxValue)
    End Sub

    Friend Sub reportProgressRecord(ByVal Value As Integer)
        StatusReporter.SetProgressBarValue(Value)
    End Sub

    Friend Sub reportProgressRecordCount()
        StatusReporter.ClearProgressBar()
    End Sub

End Module
