Imports SyreRex.SyreRex

''' <summary>
''' The trial count-down that Registration (001) runs through Register: the days and runs left are
''' kept in the hide file and counted down from the date written there.
''' </summary>
Public Class SyreRexTests
    Implements IDisposable

    ' Register keeps its state in a shared module: leave it as a fresh start finds it, for the program's tests.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim reg As New Register With {.SoftwareName = String.Empty, .TrialPeriodDays = 0, .TrialRuns = 0}
        GetType(Register).Assembly.GetType("SyreRex.AppState").GetField("_serialNumber", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, String.Empty)
    End Sub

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

''' <summary>
''' The unlock-code rules of RegistrationForm, opened as Register.ShowDialog opens it:
''' (fingerprint, licence, days left, runs left, vendor). Only refusals are tested; no valid code is built.
''' </summary>
Public Class RegistrationFormTests
    Private Const Fingerprint As String = "FPRNT12345ABCDE67890FGHIJ"
    Private Const Licence As String = "ABCDEFGHIJKLMNOPQRSTUVWXY"

    ''' <summary>The dialog (a Friend class) as Register.ShowDialog opens it.</summary>
    Private Shared Function NewForm(days As Integer, runs As Integer) As Form
        Return DirectCast(Activator.CreateInstance(GetType(Register).Assembly.GetType("SyreRex.RegistrationForm"), Fingerprint, Licence, days, runs, ""), Form)
    End Function

    ''' <summary>A Friend control of the form.</summary>
    Private Shared Function Box(form As Form, name As String) As Control
        Return DirectCast(form.GetType.GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), Control)
    End Function

    ''' <summary>Calls the form's button handler; returns how many message boxes it showed (each closed).</summary>
    Private Shared Function Click(form As Form, handler As String) As Integer
        Dim shown = 0
        Using tmr As New Timer With {.Interval = 50}
            AddHandler tmr.Tick, Sub()
                                     Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x IsNot form)
                                     If f IsNot Nothing Then shown += 1 : f.Close()
                                 End Sub
            tmr.Start()
            form.GetType.GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
        End Using
        Return shown
    End Function

    <Theory>
    <InlineData(0, 10, DialogResult.Abort)>
    <InlineData(30, 0, DialogResult.Abort)>
    <InlineData(30, 10, DialogResult.Retry)>
    Public Sub Cancel_KeepsTheTrialOnlyWithDaysAndRunsLeft(days As Integer, runs As Integer, expected As DialogResult)
        Using form = NewForm(days, runs)
            Assert.Equal(expected = DialogResult.Abort, Box(form, "CloseButton").Text = "Invalid Project")
            Click(form, "CancelButton_Click")
            Assert.Equal(expected, form.DialogResult)
        End Using
    End Sub

    <Theory>
    <InlineData("buttonRegisterNew_Click", "", 1)>
    <InlineData("buttonRegisterNew_Click", "1234512345123451234512345", 1)>
    <InlineData("OKButton_Click", "", 2)>
    Public Sub UnlockCode_EmptyOrWrongIsRefusedWithAMessage(handler As String, code As String, messages As Integer)
        Using form = NewForm(30, 10)
            ' buttonRegisterNew_Click reads the code from EntryBox; OKButton_Click reads it from KeyBox,
            ' past a name of 20 characters or more in NameTextBox.
            Box(form, "EntryBox").Text = code
            Box(form, "KeyBox").Text = code
            Box(form, "NameTextBox").Text = Licence
            Assert.Equal(messages, Click(form, handler))
            Assert.Equal(DialogResult.None, form.DialogResult)
        End Using
    End Sub
End Class
