' Drives a mirroring control from a Windows form. Buttons call MirrorControl to select a company,
' clear or read all data, start or stop mirroring, and apply changes only. The control raises
' events that the form turns into a status LED, log rows, status text and a progress bar.
' Mirroring and f_bAllowChanges are shared state: SetLED and the click handlers set
' f_bAllowChanges before calling ButtonState, which reads it to enable the apply-changes button.
' Load leaves everything disabled; the Shown handler connects, checks registration, re-enables the
' buttons and then acts on single-letter command-line arguments in order.
Imports DataMirrorForPt_Demo
Public Class MainForm
    ''' <summary>
    ''' Toggled by the mirror button and by the S argument; SetLED shows the green LED and
    ''' re-enables buttons for Green only while this is True.
    ''' </summary>
    Dim Mirroring As Boolean = False
    Private WithEvents oControl As New MirrorControl()
    Dim LEDColor As String = ""
    Dim LogIndex As Integer = 1
    Dim FormShown As Boolean = False
    ''' <summary>
    ''' Counter for the log list, incremented before each row is added, so the first row is numbered
    ''' 000001.
    ''' </summary>
    Dim ListIndex As Integer = 0
    ''' <summary>
    ''' Read by ButtonState: apply-changes is enabled only while this is True and the control does
    ''' not disable apply changes, so callers set it first.
    ''' </summary>
    Friend f_bAllowChanges As Boolean = True

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strFunctionName As String = "MainForm.MainForm_Load"
        Try

            ' "Off" takes SetLED's Case Else, which sets f_bAllowChanges True and enables the
            ' buttons, so the next two lines undo that and keep everything disabled until
            ' MainForm_Shown finishes.
            Call SetLED("Off")
            Me.f_bAllowChanges = False
            ButtonState(False)
            ' Showing the form and pumping pending messages lets it paint in its disabled state
            ' before later work runs.
            Me.Show()
            Application.DoEvents()

        Catch ex As Exception
            Call cls_LogErrors.sb_LogError(strFunctionName, ex.Message, My.Settings.bDisplayMessages, "", ex.ToString)
        End Try
    End Sub


    Private Sub btnSelectCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCompany.Click
        Dim mRet As Boolean
        Me.f_bAllowChanges = False
        ButtonState(False)
        ' SelectCompany returns True only when a company was chosen; on False the text boxes keep
        ' their previous values.
        mRet = oControl.SelectCompany
        If mRet Then
            tbPath.Text = oControl.CompanyPath
            tbCompanyName.Text = oControl.CompanyName
        End If
        ' f_bAllowChanges is still False here, so the other buttons come back but apply-changes
        ' stays disabled until a read, the options dialog or a green LED sets it True.
        ButtonState(True)
    End Sub

    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click
        Me.f_bAllowChanges = False
        Cursor.Current = Cursors.WaitCursor
        ButtonState(False)
        ' As after selecting a company, apply-changes remains disabled after clearing because
        ' f_bAllowChanges is not set back to True.
        oControl.ClearAllPTData()
        ButtonState(True)
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnReadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadAll.Click
        Me.f_bAllowChanges = False
        ButtonState(False)
        Cursor.Current = Cursors.WaitCursor
        oControl.ReadAllPTData()
        Cursor.Current = Cursors.Default
        ' Only after a full read is apply-changes allowed again, matching the startup log line
        ' that warns against applying changes before initializing.
        Me.f_bAllowChanges = True
        ButtonState(True)
    End Sub


    ''' <summary>
    ''' Maps state codes to LED names: 0 Off, 1 Green, 2 Yellow, anything else Red; for example
    ''' State 5 gives Red and disables the buttons.
    ''' </summary>
    Private Sub mMirrorStateChanged(ByVal State As Short) Handles oControl.MirrorStateChanged
        Dim mColor As String = ""
        If State = 0 Then
            mColor = "Off"
        ElseIf State = 1 Then
            mColor = "Green"
        ElseIf State = 2 Then
            mColor = "Yellow"
        Else
            mColor = "Red"
        End If
        Call SetLED(mColor)
    End Sub

    Private Sub mLogTransactionAdded(ByVal myTime As Date, ByVal Milliseconds As Integer, ByVal Message As String) Handles oControl.LogTransactionAdded
        Dim mItem As New ListViewItem()
        ListIndex += 1
        ' Format pads the counter to six digits, so the twelfth entry reads 000012.
        mItem = ListView1.Items.Add(Format((ListIndex), "000000"))
        ' The second column is the time text followed by milliseconds padded to three digits, so 7
        ' becomes 007.
        mItem.SubItems.Add(myTime.ToString & " " & Format(Milliseconds, "000"))
        mItem.SubItems.Add(Message)
        ' Ordinal, case-sensitive prefix test: only messages starting exactly with "Error:" are
        ' drawn red.
        If Message.StartsWith("Error:", StringComparison.Ordinal) Then
            mItem.ForeColor = Color.Red
        Else
            mItem.ForeColor = Color.Black
        End If
        ' Pumping messages in each event handler lets the list and status bar repaint before
        ' control returns to the code that raised the event.
        Application.DoEvents()
    End Sub

    Private Sub mStatusText(ByVal Text As String) Handles oControl.StatusText
        ToolStripStatusLabel1.Text = Text
        Application.DoEvents()
    End Sub

    Private Sub mStatusProgressInit(ByVal MaxValue As Integer) Handles oControl.StatusProgressInit
        With ToolStripProgressBar1
            .Visible = True
            .Minimum = 0
            ' Later StatusProgressUpdate values must lie between 0 and MaxValue, because setting a
            ' ProgressBar Value outside its range throws.
            .Maximum = MaxValue
        End With
        Application.DoEvents()
    End Sub

    Private Sub mStatusProgressUpdate(ByVal Value As Integer) Handles oControl.StatusProgressUpdate
        ToolStripProgressBar1.Value = Value
        Application.DoEvents()
    End Sub

    Private Sub mStatusProgressDone() Handles oControl.StatusProgressDone
        ToolStripProgressBar1.Visible = False
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Enables or disables the main buttons and the menu together. Apply-changes ignores State and
    ''' follows f_bAllowChanges and DisableApplyChanges instead; its label is hidden whenever apply
    ''' changes is disabled. For example, State True with f_bAllowChanges False leaves apply-changes
    ''' off.
    ''' </summary>
    Private Sub ButtonState(ByVal State As Boolean)
        btnClearAll.Enabled = State
        btnReadAll.Enabled = State
        btnSelectCompany.Enabled = State
        btnMirrorControl.Enabled = State
        btn_ApplyChangesOnly.Enabled = (Me.f_bAllowChanges And Not oControl.DisableApplyChanges)
        lbl_ApplyChangesOnly.Visible = Not oControl.DisableApplyChanges
        MenuStrip1.Enabled = State
        Application.DoEvents()
    End Sub

    Private Sub SetLED(ByVal Color As String)
        ' Upper-casing makes the match case-insensitive; any other name, including "Off", takes
        ' Case Else.
        Dim mColor As String = Color.ToUpper
        ' All three LEDs are hidden first, so at most one is visible afterwards and Off shows
        ' none.
        Me.imgLedGreen.Visible = False
        Me.imgLedYellow.Visible = False
        Me.imgLedRed.Visible = False
        Select Case mColor
            Case "GREEN"
                ' When Mirroring is False, Green leaves every LED hidden and the buttons
                ' unchanged.
                If Mirroring = True Then
                    Me.f_bAllowChanges = True
                    ButtonState(True)
                    Me.imgLedGreen.Visible = True
                End If
            Case "YELLOW"
                Me.imgLedYellow.Visible = True
                Me.f_bAllowChanges = False
                ButtonState(False)
                ' Re-enabled after ButtonState(False) so mirroring can still be stopped while the
                ' LED is yellow.
                btnMirrorControl.Enabled = True
            Case "RED"
                Me.imgLedRed.Visible = True
                Me.f_bAllowChanges = False
                ButtonState(False)
            Case Else
                Me.f_bAllowChanges = True
                ButtonState(True)
        End Select
        LEDColor = mColor
        Application.DoEvents()
    End Sub

    Private Sub btnMirrorControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMirrorControl.Click
        ' The flag flips first because SetLED("Green") shows the LED only when Mirroring is True.
        ' The LED is set before StartMirroring, so any state event raised later replaces it.
        Mirroring = Not Mirroring
        If Mirroring = True Then
            btnMirrorControl.Text = "Stop Mirroring"
            SetLED("Green")
            oControl.StartMirroring()
        Else
            ' Mirroring is stopped before SetLED("Off"), whose Case Else sets f_bAllowChanges True
            ' and re-enables all buttons.
            oControl.StopMirroring()
            btnMirrorControl.Text = "Start Mirroring"
            SetLED("Off")
        End If
    End Sub

    Private Sub ChartOfAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartOfAccountsToolStripMenuItem.Click
        ' The menu handlers show VB default form instances, so repeated clicks bring up the same
        ' window rather than a new one.
        FormChart.Show()
    End Sub

    Private Sub DataToMirrorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataToMirrorToolStripMenuItem.Click
        oControl.ShowDataToMirror()
    End Sub

    Private Sub OptionalDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionalDataToolStripMenuItem.Click
        oControl.ShowOptionalData()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        oControl.ShowOptions()
        ' The options dialog can change DisableApplyChanges, so button state is re-evaluated
        ' afterwards with f_bAllowChanges True.
        sb_EnableApplyChangesOnly()
    End Sub

    Private Sub AuditTrailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AuditTrailToolStripMenuItem.Click
        FormAuditTrail.Show()
    End Sub

    Private Sub CompanyInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompanyInfoToolStripMenuItem.Click
        FormCompanyInfo.Show()
    End Sub

    Private Sub ContactsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContactsToolStripMenuItem.Click
        FormContacts.Show()
    End Sub

    Private Sub CostsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        FormCosts.Show()
    End Sub

    Private Sub CustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomersToolStripMenuItem.Click
        FormCustomers.Show()
    End Sub

    Private Sub EmployeesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeesToolStripMenuItem.Click
        FormEmployees.Show()
    End Sub

    Private Sub EventLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EventLogToolStripMenuItem.Click
        FormEventLog.Show()
    End Sub

    Private Sub InventoryCostToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventoryCostToolStripMenuItem.Click
        FormInventoryCost.Show()
    End Sub

    Private Sub JrnlHdrToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JrnlHdrToolStripMenuItem.Click
        FormJrnlHdr.Show()
    End Sub

    Private Sub JrnlRowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JrnlRowToolStripMenuItem.Click
        FormJrnlRow.Show()
    End Sub

    Private Sub JrnlSNoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JrnlSNoToolStripMenuItem.Click
        FormJrnlSNo.Show()
    End Sub

    Private Sub LineItemsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LineItemsToolStripMenuItem.Click
        FormLineItems.Show()
    End Sub

    Private Sub JobDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JobDataToolStripMenuItem.Click
        FormJobs.Show()
    End Sub

    Private Sub PhasesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PhasesToolStripMenuItem.Click
        FormPhases.Show()
    End Sub

    Private Sub CostsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CostsToolStripMenuItem1.Click
        FormCosts.Show()
    End Sub

    Private Sub SalesTaxCodesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesTaxCodesToolStripMenuItem.Click
        FormSalesTaxCodes.Show()
    End Sub

    Private Sub TaxAuthoritiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaxAuthoritiesToolStripMenuItem.Click
        FormTaxAuthorities.Show()
    End Sub

    Private Sub TaxTablesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaxTablesToolStripMenuItem.Click
        FormTaxTables.Show()
    End Sub

    Private Sub TicketsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TicketsToolStripMenuItem.Click
        FormTicket.Show()
    End Sub

    Private Sub VendorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VendorsToolStripMenuItem.Click
        FormVendors.Show()
    End Sub

    Private Sub WorkTicketsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WorkTicketsToolStripMenuItem.Click
        FormWorkTickets.Show()
    End Sub

    Private Sub MainForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim mErr As String
        Dim strTitleExt As String = String.Empty
        Dim strFunctionName As String = "MainForm.MainForm_Shown"
        Try
            Cursor.Current = Cursors.WaitCursor
            mStatusText("Initializing.  Please wait ...")
            Application.DoEvents()

            Try
                With Me
                    ' Data source and catalog defaults come from the control and are stored in
                    ' globals; the username and password passed to Connect are read from globals.
                    globals.gblDataSource = .oControl.DefaultDataSource
                    globals.gblInitialCatalog = .oControl.DefaultInitialCatalog

                    ' Check for expiration outside of the .Initialize call,
                    ' which takes too long.

                    Dim oReg As New DataMirrorForPt_Demo.Registration
                    ' An unregistered copy shows the registration form. If it is still
                    ' unregistered, DaysLeft decides: 0 ends startup, 1 gives a one-day warning,
                    ' and any other count goes into the title, e.g. 5 gives " (TRIAL VERSION) 5
                    ' days left to register."
                    If oReg.Registered = False Then
                        oReg.ShowRegistrationForm()
                        If oReg.Registered Then
                            strTitleExt = ""
                        Else
                            Select Case oReg.DaysLeft
                                Case 0
                                    mStatusText("TRIAL HAS EXPIRED!")
                                    Me.Text = "Data Display for Peachtree Mirror " & .oControl.Version & " (TRIAL HAS EXPIRED) Register now."
                                    ' Leaving here skips Connect and the rest of startup, so the
                                    ' form stays open with the buttons still disabled from Load.
                                    Exit Sub
                                Case 1
                                    strTitleExt = " (TRIAL VERSION) Only 1 day left!"
                                Case Else
                                    strTitleExt = " (TRIAL VERSION) " & oReg.DaysLeft & " days left to register."
                            End Select
                        End If
                    End If
                    oReg = Nothing
                    Me.Text = "Data Display for Peachtree Mirror " & .oControl.Version & strTitleExt
                    .oControl.Connect(globals.gblDataSource, globals.gblInitialCatalog, globals.gblUsername, globals.gblPassword)


                End With
            Catch ex As Exception
                ' A failure in registration or Connect is logged and startup ends with the buttons
                ' still disabled.
                Call cls_LogErrors.sb_LogError(strFunctionName, ex.Message, My.Settings.bDisplayMessages, "", ex.ToString)
                Exit Sub
            End Try

            ' Connect's outcome is read through Initialized; when it is False the form closes.
            If oControl.Initialized = False Then
                Me.Close()
                Exit Sub
            End If

            ' The title is rebuilt after a successful connect and keeps any trial suffix chosen
            ' above.
            Me.Text = "Data Display for Peachtree Mirror v" & oControl.Version & strTitleExt

            ' The connection string is kept in globals so that code outside this form can read it.
            globals.gblConnectionString = oControl.ConnectionString
            tbPath.Text = oControl.CompanyPath
            tbCompanyName.Text = oControl.CompanyName
            Mirroring = False
            Cursor.Current = Cursors.Default
            mStatusText("")
            ' SetLED("Off") already sets f_bAllowChanges True and enables the buttons; the next
            ' two lines set the same state explicitly.
            SetLED("Off")
            f_bAllowChanges = True
            ButtonState(True)

            ' Title message.
            Call AppFunctions.AddLineToLog("*** THE SQL TABLES w/ 'READ PEACHTREE DATA' ***")
            Call AppFunctions.AddLineToLog("*** DO NOT 'APPLY CHANGES ONLY' UNTIL AFTER INITIALIZING ***")

            Dim Msg As String
            Dim Cmd As String
            ' GetCommandLineArgs also returns the program path as its first element, which matches
            ' no case. Arguments run in the order given and match case-insensitively, so "r s"
            ' reads all data and then starts mirroring.
            For Each Msg In Environment.GetCommandLineArgs()
                Cmd = Msg.ToUpper
                Select Case Cmd
                    Case "A"
                        ButtonState(False)
                        Cursor.Current = Cursors.WaitCursor
                        ' The A case leaves the buttons disabled and the wait cursor set after the
                        ' audit-trail check returns.
                        oControl.sb_CheckAuditTrail()
                    Case "R"
                        ButtonState(False)
                        Cursor.Current = Cursors.WaitCursor
                        oControl.ReadAllPTData()
                        Cursor.Current = Cursors.Default
                        ButtonState(True)
                    Case "S"
                        btnMirrorControl.Text = "Stop Mirroring"
                        ' Mirroring is set before SetLED, as in the mirror button handler, so the
                        ' green LED is shown.
                        Mirroring = True
                        SetLED("Green")
                        oControl.StartMirroring()
                    Case "C"
                        ButtonState(False)
                        Cursor.Current = Cursors.WaitCursor
                        oControl.sb_UpdateTables_ChangesOnly()
                        Cursor.Current = Cursors.Default
                        ButtonState(True)
                    Case "X"
                        ' Close is requested after earlier arguments have run; the loop still goes
                        ' on over any remaining arguments.
                        Me.Close()
                End Select
            Next
        Catch ex As Exception
            Call cls_LogErrors.sb_LogError(strFunctionName, ex.Message, My.Settings.bDisplayMessages, "", ex.ToString)
        End Try

    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click
        ' Shows the time and message columns of the first selected row.
        MsgBox((ListView1.SelectedItems(0).SubItems(1).Text.ToString + vbCrLf + ListView1.SelectedItems(0).SubItems(2).Text.ToString))
    End Sub

    Private Sub btn_ApplyChangesOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ApplyChangesOnly.Click
        Me.f_bAllowChanges = False
        ButtonState(False)
        Cursor.Current = Cursors.WaitCursor
        ' DisableApplyChanges is checked again at click time and, when set, only a log line is
        ' written.
        If (Not oControl.DisableApplyChanges) Then
            oControl.sb_UpdateTables_ChangesOnly()
        Else
            AppFunctions.AddLineToLog("!!! Apply Changes is DISABLED !!!")
        End If

        Cursor.Current = Cursors.Default
        ' Sets f_bAllowChanges True and re-enables the buttons whether or not the update ran.
        sb_EnableApplyChangesOnly()

    End Sub
    Private Sub sb_EnableApplyChangesOnly()
        Me.f_bAllowChanges = True
        ButtonState(True)
    End Sub

    Private Sub Journals2MirrorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Journals2MirrorToolStripMenuItem.Click
        ' The journals dialog may change what is mirrored, so apply-changes is re-enabled and
        ' button state is refreshed afterwards.
        oControl.ShowJournals2Mirror()
        sb_EnableApplyChangesOnly()
    End Sub
End Class
