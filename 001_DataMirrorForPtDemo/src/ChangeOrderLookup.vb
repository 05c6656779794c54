''' <summary>
''' Looks up jobs for the change order routines: a job's record number (the Index the mirror keeps
''' for it, 0 when the job is not mirrored) and, after a job reload, the job's change orders read
''' again from the change order file.
''' </summary>
Friend NotInheritable Class ChangeOrderLookup

    Private dtJobs As MirroredDataDataSet.JobDataDataTable

    ''' <summary>
    ''' Loads the jobs the lookups below answer from: every mirrored job when whatFirm is the value
    ''' that selects a full copy, otherwise the one job whatFirm names.
    ''' </summary>
    Friend Sub LoadChangeOrders(ByVal whatFirm As String)
        Dim taJobs As New MirroredDataDataSetTableAdapters.JobDataTableAdapter
        taJobs.Connection.ConnectionString = Globals.gConnectionString
        Try
            If whatFirm = StringLookup.GetString(676564958) Then
                dtJobs = taJobs.GetJobData()
            Else
                dtJobs = taJobs.GetJobDataByID(whatFirm)
            End If
        Catch ex As Exception
            AddLineToLog("Error loading jobs for change orders: " & ex.Message)
        End Try
        taJobs.Connection.Close()
    End Sub

    ''' <summary>
    ''' Returns 0 when the job is not in the mirror. A job missing from the loaded jobs is read
    ''' from the mirror.
    ''' </summary>
    Friend Function GetIndexForJobID(ByVal JobID As String) As Integer
        For nTry As Integer = 0 To 1
            If dtJobs IsNot Nothing Then
                For Each drJob As MirroredDataDataSet.JobDataRow In dtJobs
                    If drJob.JobID.TrimEnd() = JobID.TrimEnd() Then Return drJob.Index
                Next
            End If
            If nTry = 0 Then LoadChangeOrders(JobID)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' The job's record number, which change order records carry as JobRecordNumber.
    ''' </summary>
    Friend Function GetJobRecordNumber(ByVal JobNumber As String) As Integer
        Return GetIndexForJobID(JobNumber)
    End Function

    ''' <summary>
    ''' Reads every change order of the job again (header and detail lines), after the job itself
    ''' has been reloaded. A job that is not in the mirror has none to read.
    ''' </summary>
    Friend Sub ValidateCOFields_ByJob(ByVal JobID As String)
        Dim nJobRecNumber As Integer = GetJobRecordNumber(JobID)
        If nJobRecNumber = 0 Then Exit Sub

        Dim ptF As New PublicDefinitions.PeachtreeTableNames
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim oBtrv As New Btrieve
        Dim oChangeOrder As New ChangeOrder
        Dim colChangeOrders As New List(Of String)
        Dim iStat As Short

        If Not UpdateMirroredFile(ptF.ChangeOrder) Then Exit Sub

        iStat = oBtrv.btOpen(BuildFullFilename(ptF.ChangeOrder), -2)
        If iStat <> bts.OK Then
            AddLineToLog("Error opening change order file: " & ptF.ChangeOrder & " Error: " & iStat)
            Exit Sub
        End If
        oChangeOrder.Initialize(oBtrv.ThreadIndex)

        iStat = oBtrv.btStepFirst(0)
        Do While iStat = bts.OK
            If oChangeOrder.JobRecordNumber = nJobRecNumber Then colChangeOrders.Add(oChangeOrder.ChangeOrderID.TrimEnd())
            iStat = oBtrv.btStepNext(0)
        Loop
        oBtrv.btClose()

        Dim coSync As New ChangeOrderSynchronizer
        For Each sChangeOrderID As String In colChangeOrders
            coSync.SyncChangeOrders(JobID, sChangeOrderID)
        Next
    End Sub

End Class
