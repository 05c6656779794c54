Imports System.Reflection
Imports DataMirrorForPt_Demo
Imports DisplayMirroredData_Demo

''' <summary>
''' The program's jobs as MainForm joins them, as far as they run here. The hidden strings make
''' the log writers show a message box on every call, so the tests that reach them run under a
''' DialogCloser.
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

    ''' <summary>Keeps the named Globals fields and puts them back on Dispose.</summary>
    Private NotInheritable Class GlobalsKept
        Implements IDisposable
        Private ReadOnly saved As New Dictionary(Of FieldInfo, Object)
        Public Sub New(ParamArray names As String())
            For Each name In names
                Dim f = Type001("Globals").GetField(name, Any)
                saved(f) = f.GetValue(Nothing)
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            For Each kv In saved
                kv.Key.SetValue(Nothing, kv.Value)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Points the program's MirroredDataConnectionString setting (as its config file would) at a
    ''' listener on this machine with a one-second connect time-out, so a job that reaches the mirror
    ''' database fails within a second instead of waiting for .\SQLEXPRESS2008R2. Create it before the
    ''' MirrorControl, which copies the setting; Dispose puts the setting back.
    ''' </summary>
    Private NotInheritable Class MirrorServerHere
        Implements IDisposable
        Private Shared ReadOnly Settings As Object = Type001("My.MySettings").GetProperty("Default", Any).GetValue(Nothing)
        Private ReadOnly saved As String = Settings("MirroredDataConnectionString")
        Private ReadOnly listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Public Sub New()
            listener.Start()
            Settings("MirroredDataConnectionString") = New SqlClient.SqlConnectionStringBuilder(saved) With {
                .DataSource = "127.0.0.1," & DirectCast(listener.LocalEndpoint, Net.IPEndPoint).Port, .ConnectTimeout = 1}.ConnectionString
        End Sub
        ''' <summary>Whether SqlClient opened a connection here and sent its pre-login packet (type 0x12).</summary>
        Public Function Reached() As Boolean
            If Not listener.Pending() Then Return False
            Using client = listener.AcceptTcpClient()
                client.ReceiveTimeout = 1000
                Return client.GetStream.ReadByte() = &H12
            End Using
        End Function
        Public Sub Dispose() Implements IDisposable.Dispose
            Settings("MirroredDataConnectionString") = saved
            Type001("Globals").GetProperty("g_sConnectionString").SetValue(Nothing, saved)
            listener.Stop()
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
        Dim errorLog = Path.Combine(Application.UserAppDataPath, "ErrorLog.txt")
        Dim logged = If(File.Exists(errorLog), New FileInfo(errorLog).Length, 0)
        Using mf As New MainForm, c As New DialogCloser(mf)
            StartMainForm(mf, c)
            ' Only the start-up (MainForm_Shown) gives these: its status text, left as it stopped,
            ' and the error of the trial check it logs through cls_LogErrors.
            Assert.Equal("Initializing.  Please wait ...", DirectCast(Part(mf, "ToolStripStatusLabel1"), ToolStripItem).Text)
            Using r As New StreamReader(errorLog)
                r.BaseStream.Seek(logged, SeekOrigin.Begin)
                Dim added = r.ReadToEnd()
                Assert.Contains("MainForm.MainForm_Shown", added)
                Assert.Contains("Registration.get_DaysLeft", added)
            End Using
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
    Public Sub Connect_StopsAtTheLicenceCheck()
        Using c As New DialogCloser()
            Try
                ' A caller's DLL key is checked against a verify key built from hidden strings (empty
                ' here): an empty key authorizes nothing.
                Dim oReg As New DataMirrorForPt_Demo.Registration
                oReg.sb_CheckAuthorization(String.Empty, String.Empty)
                Assert.False(oReg.IsAuthorized3P)
                Assert.False(oReg.TestSecurity)
                Dim mc As New MirrorControl
                mc.Connect()
                Assert.False(mc.Initialized)
                ' The status timer is started only past the licence check.
                Assert.False(DirectCast(Part(mc, "tmrStatus"), Timer).Enabled)
            Finally
                GetType(SyreRex.SyreRex.Register).Assembly.GetType("SyreRex.AppState").GetField("_isActivated", Any).SetValue(Nothing, False)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SelectCompany_FolderWithoutCompanyFileRefused_CancelReturnsFalse()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N"))).FullName
        Dim messages As New List(Of String), openAfterRefusal As Boolean, stepNo = 0
        Dim mc As New MirrorControl
        Using kept As New GlobalsKept("g_bUI_Canceled", "g_sCompanyFolder"), tmr As New Timer With {.Interval = 50}
            ' Plays the person at the dialog: gives the empty folder and presses OK, closes the
            ' message (msgbox_text holds the text of Mono's message box), then presses Cancel (the
            ' dialog is closed by force if it is still open later).
            AddHandler tmr.Tick, Sub()
                                     Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault()
                                     If f Is Nothing Then Return
                                     If f.GetType.Name <> "CompanySelectForm" Then messages.Add(CStr(Part(f, "msgbox_text"))) : f.Close() : Return
                                     stepNo += 1
                                     If stepNo = 1 Then
                                         DirectCast(Part(f, "CompanyPathTextBox"), Control).Text = folder
                                         f.BeginInvoke(New MethodInvoker(AddressOf DirectCast(Part(f, "SelectButton"), Button).PerformClick))
                                     ElseIf stepNo = 2 Then
                                         openAfterRefusal = f.Visible
                                         f.BeginInvoke(New MethodInvoker(AddressOf DirectCast(Part(f, "CancelSelectButton"), Button).PerformClick))
                                     ElseIf stepNo = 40 Then
                                         f.Close()
                                     End If
                                 End Sub
            tmr.Start()
            Try
                Assert.False(mc.SelectCompany())
                ' The refused folder is not taken as the company's.
                Assert.NotEqual(folder, mc.CompanyPath)
            Finally
                Directory.Delete(folder)
            End Try
        End Using
        Assert.Equal({"COMPANY.DDB not found in " & folder}, messages)
        Assert.True(openAfterRefusal)
        Assert.Equal(2, stepNo)
    End Sub

    <Fact>
    Public Sub ReadPeachtreeData_LogsItsLineAndReachesTheMirrorDatabase()
        Using server As New MirrorServerHere, c As New DialogCloser(),
              kept As New GlobalsKept("g_ptiCoTblCache", "g_blnUpdateInProgress", "g_intUpdateSpeed")
            Dim mc As New MirrorControl
            ' The mirror timer runs during the read; its tick calls kernel32 (absent here), so it is
            ' kept from ticking.
            mc.TimerInterval = 60000
            Dim speed = Part(Type001("Globals"), "g_intUpdateSpeed")
            mc.ReadAllPTData()
            Dim entries = DirectCast(Part(Type001("Globals"), "g_alLogEntries"), IList)
            Assert.Equal("Reading PT Data...", entries(entries.Count - 1).Text)
            ' The file list is read from the mirror database; the failure is logged, not thrown.
            Assert.True(server.Reached())
            Assert.Equal({"MessageBoxForm"}, c.Closed)
            Assert.False(mc.TimerEnabled)
            ' The failed read leaves no update in progress and the update speed as it was.
            Assert.False(CBool(Part(Type001("Globals"), "g_blnUpdateInProgress")))
            Assert.Equal(speed, Part(Type001("Globals"), "g_intUpdateSpeed"))
        End Using
    End Sub

    <Fact>
    Public Sub RecordLayouts_FieldsDoNotOverlap()
        ' Each record picks its layout from the version of its slot, as btOpen leaves it.
        Dim globals = Type001("Globals"), slots As New List(Of Short)
        Dim slotOf = Function(version As Double) As Short
                         Dim n = CShort(Invoke(globals, "TakeBtrieveSlot"))
                         slots.Add(n)
                         Invoke(globals, "BtrieveSlots", CInt(n)).Version = version
                         Return n
                     End Function
        Try
            Dim general As New GeneralData
            general.Initialize(slotOf(16))
            general.Ten99UnprintedThisYear = True
            Assert.False(general.Ten99UnprintedNextYear)

            Dim vendor As New DefaultVendorData
            vendor.Initialize(slotOf(14))
            vendor.NetDueDays = 30
            vendor.AgingHeading(1) = "Current"
            Assert.Equal(30S, vendor.NetDueDays)

            Dim estimate As New JobEstimate
            estimate.Initialize(slotOf(0))
            estimate.JobIndex = 5
            estimate.LastUpdateCounter = 9
            Assert.Equal(5, estimate.JobIndex)

            Dim company As New CompanyInformation
            company.Initialize(slotOf(12))
            company.DirDepRoutingNumber = "123456789"
            company.DirDepAccountNumber = "1234"
            Assert.Equal("123456789", company.DirDepRoutingNumber)

            Dim evLog As New DataMirrorForPt_Demo.EventLog
            evLog.Initialize(slotOf(14))
            evLog.CompletionDate = #3/5/2015#
            evLog.Completed = True
            evLog.EventRecurFreq = 2
            Assert.Equal(#3/5/2015#, evLog.CompletionDate)

            ' The version 14 W-2 fields are the version 13 ones, 20 bytes further on.
            Dim w2v13 As New DefaultEmployeeData5, w2v14 As New DefaultEmployeeData5
            Dim n13 = slotOf(13), n14 = slotOf(14)
            w2v13.Initialize(n13)
            w2v14.Initialize(n14)
            w2v13.W2Field4 = 4
            w2v13.W2Field7 = 7
            Array.Copy(CType(Invoke(globals, "RecordBuffer", CInt(n13)), Byte()), 4645,
                       CType(Invoke(globals, "RecordBuffer", CInt(n14)), Byte()), 4665, 40)
            Assert.Equal(4S, w2v14.W2Field4)
            Assert.Equal(7S, w2v14.W2Field7)
        Finally
            For Each n In slots
                Invoke(globals, "ReleaseBtrieveSlot", CInt(n))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub LastUpdateTime_PaddedFileNameRecordedOnItsRow()
        Dim field = GetType(AppFunctions).GetField("FilesToMirror", Any)
        Dim saved = field.GetValue(Nothing)
        Dim files = DirectCast(Activator.CreateInstance(Type001("MirroredDataDataSet+DataToMirrorDataTable")), DataTable)
        Dim row As Object = files.NewRow()
        row.FileName = "CHART.DAT"
        row.Mirror = True
        files.Rows.Add(DirectCast(row, DataRow))
        files.AcceptChanges()
        Try
            field.SetValue(Nothing, files)
            ' The mirror loop passes the name padded; the write to the mirror database fails here.
            Using server As New MirrorServerHere
                Try
                    AppFunctions.SetLastUpdateTime("CHART.DAT   ")
                Catch ex As InvalidOperationException
                End Try
            End Using
            Assert.False(row.IsLastUpdatedTimeNull)
        Finally
            field.SetValue(Nothing, saved)
        End Try
    End Sub

    <Fact>
    Public Sub ClearPeachtreeData_ShowsWorkingStateThenReachesTheMirrorDatabase()
        Using server As New MirrorServerHere, kept As New GlobalsKept("g_bAppState", "g_bCurrentState")
            Dim mc As New MirrorControl
            Dim states As New List(Of Short)
            AddHandler mc.MirrorStateChanged, Sub(state) states.Add(state)
            Try
                Dim ex = Assert.Throws(Of SqlClient.SqlException)(Sub() mc.ClearAllPTData())
                Assert.Contains("MirrorControl.ClearAll", ex.StackTrace)
                Assert.True(server.Reached())
                ' State 3 (working) is raised before the mirror database is read.
                Assert.Equal({3S}, states)
            Finally
                mc.TimerEnabled = False
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StartMirroring_TurnsMirroringOnAndReachesTheMirrorDatabase_StopTurnsItOff()
        Dim globals = Type001("Globals")
        Using server As New MirrorServerHere, kept As New GlobalsKept("g_bMirroringActive", "g_bAppState", "g_ptiCoTblCache")
            Dim mc As New MirrorControl
            Try
                Dim ex = Assert.Throws(Of SqlClient.SqlException)(Sub() mc.StartMirroring())
                Assert.Contains("MirrorControl.StartMirroring", ex.StackTrace)
                Assert.True(server.Reached())
                Assert.True(mc.TimerEnabled)
                Assert.True(CBool(Part(globals, "g_bMirroringActive")))
                ' Stop turns both off and the state (1 while mirroring) to 0.
                globals.GetField("g_bAppState").SetValue(Nothing, CShort(1))
                mc.StopMirroring()
                Assert.False(mc.TimerEnabled)
                Assert.False(CBool(Part(globals, "g_bMirroringActive")))
                Assert.Equal(0S, CShort(Part(globals, "g_bAppState")))
            Finally
                mc.TimerEnabled = False
            End Try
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
    Public Sub ViewerForm_WithoutDatabase_ShowsMessageKeepsGridEmptyAndCloses()
        Using frm As New FormChart, c As New DialogCloser(frm)
            frm.Show()
            Pump(3000, Function() c.Closed.Count >= 1)
            DirectCast(Part(frm, "RefreshToolStripMenuItem"), ToolStripItem).PerformClick()
            Pump(3000, Function() c.Closed.Count >= 2)
            Assert.Equal({"MessageBoxForm", "MessageBoxForm"}, c.Closed)
            Assert.Null(DirectCast(Part(frm, "DataGridView1"), DataGridView).DataSource)
            DirectCast(Part(frm, "CloseToolStripMenuItem"), ToolStripItem).PerformClick()
            Assert.True(frm.IsDisposed)
        End Using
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
