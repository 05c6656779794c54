Imports SyreRex.SyreRex

''' <summary>
''' The trial count-down that Registration (001) runs through Register: the days and runs left are
''' kept in the hide file and counted down from the date written there.
''' </summary>
Public Class SyreRexTests

    Private Shared Function NewTrial(hideFile As String) As Register
        Dim reg As New Register With {.SoftwareName = "Tests", .TrialPeriodDays = 30, .TrialRuns = 10}
        ' The hide file does not exist yet: the setter cannot read it and says so.
        Assert.Throws(Of ApplicationException)(Sub() reg.HideFilePath = hideFile)
        Return reg
    End Function

    <Fact>
    Public Sub Trial_CountsDownDaysFromTheHideFileAndRuns()
        Dim hideFile = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".dat")
        Try
            Dim reg = NewTrial(hideFile)
            ' The first read writes the hide file with the full trial.
            Assert.Equal(30S, reg.DaysLeft)
            Dim fields = File.ReadAllText(hideFile).Split(";"c)
            Assert.Equal({"30", "10"}, {fields(1), fields(2)})

            ' Three days after the date in the file, three days are gone.
            File.WriteAllText(hideFile, DateTime.Now.AddDays(-3).Ticks & ";30;10;")
            Assert.Equal(27S, reg.DaysLeft)

            reg.DecrementTrialRuns()
            Assert.Equal(9, reg.TrialRuns)
            Assert.Equal("9", File.ReadAllText(hideFile).Split(";"c)(2))
        Finally
            File.Delete(hideFile)
        End Try
    End Sub

    <Fact>
    Public Sub Trial_DamagedOrSpentHideFileLeavesNoDaysOrRuns()
        Dim hideFile = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".dat")
        Try
            Dim reg = NewTrial(hideFile)
            For Each content In {"12345;30", DateTime.Now.Ticks & ";0;10;"}
                File.WriteAllText(hideFile, content)
                reg.TrialPeriodDays = 30
                reg.TrialRuns = 10
                Assert.Equal(0S, reg.DaysLeft)
                Assert.Equal(0, reg.TrialRuns)
            Next
        Finally
            File.Delete(hideFile)
        End Try
    End Sub

End Class
