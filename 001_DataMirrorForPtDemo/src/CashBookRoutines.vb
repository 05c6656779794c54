''' <summary>
''' The cash book file of DataToMirror. The project holds no record layout and no mirror table for
''' it, so SyncCashBook only opens the file and logs how many records it holds, and there is no
''' table for ClearCashBook to empty.
''' </summary>
Public Module CashBookRoutines

    Public Sub SyncCashBook()
        Dim oBtrv As New Btrieve
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim sFilename As String = StringLookup.GetString(676470150)
        Dim iStat As Short

        If Not UpdateMirroredFile(sFilename) Then Exit Sub

        iStat = oBtrv.btOpen(BuildFullFilename(sFilename), -2)
        If iStat <> bts.OK Then
            AddLineToLog("Error opening cash book file: " & sFilename & " Error: " & iStat.ToString)
            Exit Sub
        End If
        AddLineToLog("Cash book file: " & oBtrv.NumberOfRecords & " records.")
        oBtrv.btClose()
    End Sub

    Public Sub ClearCashBook()
    End Sub

End Module
