Imports System.Reflection
Imports DataMirrorForPt_Demo
Imports DisplayMirroredData_Demo

''' <summary>
''' The program's jobs as MainForm joins them, as far as they run here. The hidden strings make
''' the log writers show a message box on every call, so each test runs under a DialogCloser.
''' </summary>
Public Class ProgramJobTests

    ''' <summary>
    ''' Every 50 ms closes the newest open form the test does not keep (message boxes, dialogs)
    ''' and records its type name.
    ''' </summary>
    Private NotInheritable Class DialogCloser
        Implements IDisposable
        Private ReadOnly tmr As New Timer With {.Interval = 50}
        Private ReadOnly keep As Form()
        Public ReadOnly Closed As New List(Of String)
        Public Sub New(ParamArray keep As Form())
            Me.keep = keep
            AddHandler tmr.Tick, AddressOf Tick
            tmr.Start()
        End Sub
        Private Sub Tick(sender As Object, e As EventArgs)
            Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) Not keep.Contains(x))
            If f IsNot Nothing Then Closed.Add(f.GetType.Name) : f.Close()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            tmr.Dispose()
        End Sub
    End Class

    Private Shared ReadOnly Lib001 As Assembly = GetType(MirrorControl).Assembly
    Private Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static

    ''' <summary>Runs window messages and timers until done() or ms milliseconds have passed.</summary>
    Private Shared Sub Pump(ms As Integer, Optional done As Func(Of Boolean) = Nothing)
        Dim t = Now.AddMilliseconds(ms)
        While Now < t AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>A private or Friend field or property of o (a Type for shared ones).</summary>
    Private Shared Function Part(o As Object, name As String) As Object
        Dim t = If(TypeOf o Is Type, DirectCast(o, Type), o.GetType)
        Dim p = t.GetProperty(name, Any)
        Return If(p IsNot Nothing, p.GetValue(o), t.GetField(name, Any).GetValue(o))
    End Function

    ''' <summary>Calls a private or Friend method of o (a Type for shared ones).</summary>
    Private Shared Function Invoke(o As Object, name As String, ParamArray args As Object()) As Object
        Dim t = If(TypeOf o Is Type, DirectCast(o, Type), o.GetType)
        Return t.GetMethod(name, Any).Invoke(If(TypeOf o Is Type, Nothing, o), args)
    End Function

    Private Shared Function Type001(name As String) As Type
        Return Lib001.GetType("DataMirrorForPt_Demo." & name)
    End Function

    ''' <summary>Shows MainForm and waits until its start-up (MainForm_Shown) has run.</summary>
    Private Shared Function StartMainForm(mf As MainForm, c As DialogCloser) As MainForm
        mf.Show()
        Pump(5000, Function() c.Closed.Count >= 3)
        Pump(200)
        Return mf
    End Function

    <Fact>
    Public Sub Start_TrialRefusedHere_FormStaysOpenWithButtonsOff()
        Using mf As New MainForm, c As New DialogCloser(mf)
            StartMainForm(mf, c)
            ' The trial check refused (its files cannot be written here, so not even the registration
            ' dialog opens): the form stays open with every button off and Connect never ran.
            Assert.False(mf.IsDisposed)
            For Each name In {"btnReadAll", "btnClearAll", "btnSelectCompany", "btnMirrorControl", "btn_ApplyChangesOnly", "MenuStrip1"}
                Assert.False(DirectCast(Part(mf, name), Control).Enabled, name)
            Next
            Dim mc = DirectCast(Part(mf, "oControl"), MirrorControl)
            Assert.False(mc.Initialized)
            Assert.False(DirectCast(Part(mc, "tmrStatus"), Timer).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Registration_NotRegisteredAndSecurityTestRefuses()
        Using c As New DialogCloser()
            Dim oReg As New DataMirrorForPt_Demo.Registration
            Assert.False(oReg.Registered)
            Assert.False(oReg.TestSecurity)
        End Using
    End Sub

    <Fact>
    Public Sub Connect_StopsAtTheLicenceCheck()
        Using c As New DialogCloser()
            Dim mc As New MirrorControl
            mc.Connect()
            Assert.False(mc.Initialized)
            ' The status timer is started only past the licence check.
            Assert.False(DirectCast(Part(mc, "tmrStatus"), Timer).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub StatusTimer_CarriesStatusProgressAndStateToMainForm()
        Dim status = Type001("StatusReporter"), globals = Type001("Globals")
        Using mf As New MainForm, c As New DialogCloser(mf)
            StartMainForm(mf, c)
            Dim mc = DirectCast(Part(mf, "oControl"), MirrorControl)
            Dim tmrStatus = DirectCast(Part(mc, "tmrStatus"), Timer)
            Dim bar = DirectCast(Part(mf, "ToolStripProgressBar1"), ToolStripProgressBar)
            Try
                Invoke(status, "SetStatusText", "Reading Chart")
                Invoke(status, "SetProgressBarMaximum", 10)
                Invoke(status, "SetProgressBarValue", 4)
                globals.GetField("g_bAppState").SetValue(Nothing, CShort(2))
                tmrStatus.Enabled = True
                Pump(2000, Function() bar.Value = 4 AndAlso DirectCast(Part(mf, "imgLedYellow"), Control).Visible)
                Assert.Equal("Reading Chart", DirectCast(Part(mf, "ToolStripStatusLabel1"), ToolStripItem).Text)
                Assert.Equal(10, bar.Maximum)
                Assert.Equal(4, bar.Value)
                ' A pending change (2) shows yellow: everything off but the mirror button.
                Assert.True(DirectCast(Part(mf, "imgLedYellow"), Control).Visible)
                Assert.True(DirectCast(Part(mf, "btnMirrorControl"), Control).Enabled)
                Assert.False(DirectCast(Part(mf, "btnReadAll"), Control).Enabled)

                mc.StopMirroring()
                Invoke(status, "ClearProgressBar")
                Pump(2000, Function() Not bar.Visible AndAlso DirectCast(Part(mf, "btnReadAll"), Control).Enabled)
                Assert.False(bar.Visible)
                Assert.False(DirectCast(Part(mf, "imgLedYellow"), Control).Visible)
                Assert.True(DirectCast(Part(mf, "btnReadAll"), Control).Enabled)
            Finally
                tmrStatus.Enabled = False
                Invoke(status, "ResetStatus")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Led_UnknownStateIsRed_GreenOnlyWhileMirroring()
        Using mf As New MainForm, c As New DialogCloser(mf)
            StartMainForm(mf, c)
            Invoke(mf, "mMirrorStateChanged", CShort(-1))
            Assert.True(DirectCast(Part(mf, "imgLedRed"), Control).Visible)
            ' Mirroring is off, so state 1 lights nothing.
            Invoke(mf, "mMirrorStateChanged", CShort(1))
            Assert.False(DirectCast(Part(mf, "imgLedRed"), Control).Visible)
            Assert.False(DirectCast(Part(mf, "imgLedGreen"), Control).Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ActivityLog_NewestOnTop_ErrorsInRed()
        Using mf As New MainForm, c As New DialogCloser(mf)
            StartMainForm(mf, c)
            Invoke(mf, "mLogTransactionAdded", Now, 5, "Reading PT Data...")
            Invoke(mf, "mLogTransactionAdded", Now, 6, "Error: no file")
            Dim items = DirectCast(Part(mf, "ListView1"), ListView).Items
            Assert.Equal("000002", items(0).Text)
            Assert.Equal("Error: no file", items(0).SubItems(2).Text)
            Assert.Equal(Drawing.Color.Red, items(0).ForeColor)
            Assert.Equal("Reading PT Data...", items(1).SubItems(2).Text)
            Assert.Equal(Drawing.Color.Black, items(1).ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyChanges_OffAndRefusedWhenDisableApplyChanges()
        Dim settings = Type001("My.MySettings").GetProperty("Default", Any).GetValue(Nothing)
        Dim entries = DirectCast(Part(Type001("Globals"), "g_alLogEntries"), IList)
        Using mf As New MainForm
            Dim btn = DirectCast(Part(mf, "btn_ApplyChangesOnly"), Control)
            Try
                settings.kg = True
                Invoke(mf, "sb_EnableApplyChangesOnly")
                Assert.False(btn.Enabled)
                ' The click checks the setting again and only logs.
                Invoke(mf, "btn_ApplyChangesOnly_Click", btn, EventArgs.Empty)
                Assert.Equal("!!! Apply Changes is DISABLED !!!", entries(entries.Count - 1).Text)
                settings.kg = False
                Invoke(mf, "sb_EnableApplyChangesOnly")
                Assert.True(btn.Enabled)
            Finally
                settings.kg = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ViewerForms_WithoutDatabase_ShowMessageKeepGridEmptyAndClose()
        Dim viewers = GetType(MainForm).Assembly.GetTypes().Where(Function(t) t.Name.StartsWith("Form") AndAlso GetType(Form).IsAssignableFrom(t)).ToList()
        Assert.Equal(21, viewers.Count)
        For Each t In viewers
            Using frm = DirectCast(Activator.CreateInstance(t), Form), c As New DialogCloser(frm)
                frm.Show()
                Pump(3000, Function() c.Closed.Count >= 1)
                DirectCast(Part(frm, "RefreshToolStripMenuItem"), ToolStripItem).PerformClick()
                Pump(3000, Function() c.Closed.Count >= 2)
                Assert.Equal({"MessageBoxForm", "MessageBoxForm"}, c.Closed)
                Assert.Null(DirectCast(Part(frm, "DataGridView1"), DataGridView).DataSource)
                DirectCast(Part(frm, "CloseToolStripMenuItem"), ToolStripItem).PerformClick()
                Assert.True(frm.IsDisposed, t.Name)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub Dialogs_DataToMirrorAndOptionsStopAtTheirDataSet()
        Using c As New DialogCloser()
            Dim mc As New MirrorControl
            ' Data To Mirror and Options stop building their DataSet, whose name is hidden.
            Dim ex = Assert.Throws(Of ArgumentException)(Sub() mc.ShowDataToMirror())
            Assert.Contains("MirrorForm..ctor", ex.StackTrace)
            ex = Assert.Throws(Of ArgumentException)(Sub() mc.ShowOptions())
            Assert.Contains("OptionsForm..ctor", ex.StackTrace)
        End Using
    End Sub
End Class
