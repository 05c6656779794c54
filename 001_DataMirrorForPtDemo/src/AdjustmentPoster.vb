''' <summary>
''' The adjustment file of DataToMirror. The project holds no record layout and no mirror table for
''' it, so PostAdjustments only opens the file and logs how many records it holds, and there is no
''' table for ClearAdjustments to empty.
''' </summary>
Public Module AdjustmentPoster

    Public Sub PostAdjustments()
        Dim oBtrv As New Btrieve
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim sFilename As String = StringLookup.GetString(676470234)
        Dim iStat As Short

        If Not UpdateMirroredFile(sFilename) Then Exit Sub

        iStat = oBtrv.btOpen(BuildFullFilename(sFilename), -2)
        If iStat <> bts.OK Then
            AddLineToLog("Error opening adjustment file: " & sFilename & " Error: " & iStat.ToString)
            Exit Sub
        End If
        AddLineToLog("Adjustment file: " & oBtrv.NumberOfRecords & " records.")
        oBtrv.btClose()
    End Sub

    Public Sub ClearAdjustments()
    End Sub

End Module
