' Dialog that activates a licence either online or with a typed key, and reports the outcome to
' its caller through DialogResult and three accessor functions. The constructor fills the labels
' and keeps the stored licence, computer count and version in fields. The validate handler sends
' the name, key box and code fields through HttpRequestClient and accepts a reply equal to the
' stored licence. The activate handler decodes the typed key with a date-based seed and, on a
' match, fills the fields that the accessors return.
Partial Class RegistrationForm
    ''' <summary>
    ''' Reference value for both activation paths: a reply or typed key must equal it, and a decoded
    ''' key must match its first 17 characters.
    ''' </summary>
    Dim m_Licence As String
    Dim m_LicenceVersion As Byte
    Dim m_Version As Integer
    Dim m_ComputerCount As Integer
    Dim m_Day As Integer
    Dim m_Year As Integer


    ''' <summary>
    ''' Modal Dialog function.
    ''' </summary>
    ''' <param name="Title">String to display in the key box.</param>
    ''' <param name="Licence">String that contains the current licence code.</param>
    Public Sub New(ByVal Title As String, ByVal Licence As String, ByVal ComputerCount As Integer, ByVal Version As Integer, ByVal LicenceKey As String)

        Dim kv As New ErrorLogger
        Dim Proc As String = ChrW(253) & ChrW(210) & ChrW(159) & ChrW(186) & ChrW(83)
        Try
            'Required by the Windows Form Designer
            InitializeComponent()

            ' The key box shows Title, and its text is later sent in the online request.
            Me.KeyBox.Text = Title


            Me.m_Licence = Licence

            DaysValueLabel.Text = ComputerCount.ToString & "   node(s)"
            m_ComputerCount = ComputerCount

            Me.CountValueLabel.Text = Version.ToString & "  Version."
            m_Version = Version


            ' A zero or negative count or version marks the project invalid, so the labels show 0;
            ' the close handler then returns Abort instead of Retry.
            If ComputerCount <= 0 OrElse Version <= 0 Then
                DaysValueLabel.Text = "0"
                Me.CountValueLabel.Text = "0"
                CloseButton.Text = "Invalid Project"
            End If

            'Give the textbox the initial focus.
            Me.EntryBox.Select()
        Catch ex As Exception
            ' The exception is logged and not rethrown, so the form can still open with some
            ' controls unset.
            kv.WriteLog(Proc, ex.Message, ex.ToString, True, "1065", "Displaying Value of Licence Key." & Title)
        Finally
            kv = Nothing
        End Try


    End Sub


    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidateButton.Click

        'Set the DialogResult to OK everything is ok.

        Dim krc As New HttpRequestClient
        Dim msg As String = ChrW(252) + ChrW(85) + ChrW(165) + ChrW(19) + ChrW(133)

        Dim returnType As String
        ' The online request runs only if the three fields pass ValidateAndStore; otherwise a
        ' fixed message is shown and the dialog stays open.
        If krc.ValidateAndStore(Me.NameTextBox.Text, Me.KeyBox.Text, Me.CodeTextBox.Text) Then
            returnType = krc.ExecuteRequest
            Select Case returnType
                Case ChrW(211) & ChrW(2) & ChrW(224) & ChrW(58) & ChrW(181)
                    MessageBox.Show(msg, ChrW(215) & ChrW(128) & ChrW(145) & ChrW(8) & ChrW(55), MessageBoxButtons.OK)
                    ' Abort is set only while the close button is disabled; otherwise the user
                    ' stays in the dialog after the message.
                    If Not (CloseButton.Enabled) Then
                        Me.DialogResult = DialogResult.Abort
                    End If
                Case ChrW(211) & ChrW(3) & ChrW(209) & ChrW(9) & ChrW(169), ChrW(211) & ChrW(3) & ChrW(209) & ChrW(9) & ChrW(172)
                    MessageBox.Show(msg, ChrW(215) & ChrW(128) & ChrW(151) & ChrW(8) & ChrW(72), MessageBoxButtons.OK)
                    If Not (CloseButton.Enabled) Then
                        Me.DialogResult = DialogResult.Abort
                    End If
                Case ChrW(211) & ChrW(0) & ChrW(180) & ChrW(62) & ChrW(230)
                    MessageBox.Show(ChrW(299) & ChrW(86) & ChrW(32) & ChrW(137) & ChrW(3), ChrW(306) & ChrW(70) & ChrW(45) & ChrW(110) & ChrW(21), MessageBoxButtons.OK)
                Case Else

                    ' Any other reply counts as success only when it equals the stored licence
                    ' exactly; a reply that does not match leaves the dialog open with no message.
                    If Me.m_Licence = returnType Then
                        MessageBox.Show(ChrW(300) & ChrW(49) & ChrW(2) & ChrW(196) & ChrW(186), ChrW(306) & ChrW(70) & ChrW(45) & ChrW(9) & ChrW(71), MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.DialogResult = DialogResult.OK
                    End If

            End Select
        Else
            MessageBox.Show(ChrW(299) & ChrW(86) & ChrW(46) & ChrW(121) & ChrW(35), ChrW(306) & ChrW(70) & ChrW(45) & ChrW(43) & ChrW(64), MessageBoxButtons.OK)

        End If

    End Sub

    Private Sub buttonRegisterNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ActivateButton.Click
        Dim validcode As Boolean
        Dim licence As String
        Dim validityCheck As New DigitSubstitutionCoder

        If Me.m_Licence = EntryBox.Text Then
            MessageBox.Show(ChrW(300) & ChrW(49) & ChrW(2) & ChrW(196) & ChrW(186), ChrW(306) & ChrW(70) & ChrW(45) & ChrW(9) & ChrW(71), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = DialogResult.OK
        Else
            validcode = False

            ' Three passes try seed offsets 0, -1 and +1, so a key made for the previous or next
            ' day is also accepted.
            For i As Integer = 1 To 3
                Dim dd As Integer = 0
                If i = 2 Then
                    dd = -1
                ElseIf i = 3 Then
                    dd = +1
                End If

                ' The seed is day of year plus year, e.g. day 100 of 2024 gives 2124, then 2123
                ' and 2125. Across New Year the seeds do not adjoin: 31 December 2024 gives 2390,
                ' but 1 January 2025 gives 2026.
                licence = validityCheck.SubstituteDigits(Me.EntryBox.Text, Today.DayOfYear + Today.Year + dd)
                ' A decoded key has 25 characters: 0–16 must match the licence, 17–19 hold a day
                ' of year, 20–21 and 22–23 two-digit values, and 24 a version digit.
                If licence.Length = 25 Then
                    If m_Licence.Substring(0, 17) = licence.Substring(0, 17) Then
                        validcode = True
                        Me.m_LicenceVersion = Convert.ToByte(licence.Substring(24, 1))

                        ' For version 1 the key is accepted only when its day field equals today's
                        ' day of year. For other versions validcode is set, but DialogResult is
                        ' not changed.
                        If Me.m_LicenceVersion = 1 Then ' only renew if the timekey is for this day
                            If Convert.ToInt32(licence.Substring(17, 3)) = Today.DayOfYear Then
                                m_Day = Convert.ToInt32(licence.Substring(20, 2))
                                m_Year = Convert.ToInt32(licence.Substring(22, 2))
                                Me.DialogResult = DialogResult.OK
                            Else

                                Me.DialogResult = DialogResult.Abort
                                MessageBox.Show(ChrW(299) & ChrW(86) & ChrW(29) & ChrW(186) & ChrW(2))
                            End If
                        End If
                    End If
                    If validcode Then Exit For
                End If
            Next

            ' When no offset matches, a disabled close button also zeroes the computer count. The
            ' close handler then returns Abort.
            If Not validcode Then
                If Not CloseButton.Enabled Then
                    Me.m_ComputerCount = 0
                End If
                MessageBox.Show(ChrW(299) & ChrW(86) & ChrW(5) & ChrW(221) & ChrW(206), ChrW(306) & ChrW(70) & ChrW(45) & ChrW(9) & ChrW(71), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns Abort for an invalid project and Retry otherwise, so the caller can tell them apart.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        'Set the DialogResult to cancel everything is NOT oke.
        If m_ComputerCount <= 0 OrElse m_Version <= 0 Then
            DialogResult = DialogResult.Abort
        Else
            DialogResult = DialogResult.Retry
        End If

    End Sub

    ''' <summary>
    ''' Each click swaps which of the two groups is visible and updates the status label to match.
    ''' </summary>
    Private Sub LicenceKey_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToggleButton.Click
        Dim currentVisible As Boolean = TrialGroup.Visible
        If currentVisible Then
            TrialGroup.Visible = False
            ActivationGroup.Visible = True
            ToggleStatusLabel.Text = ChrW(306) & ChrW(217) & ChrW(2) & ChrW(114) & ChrW(24)
        Else
            TrialGroup.Visible = True
            ActivationGroup.Visible = False
            ToggleStatusLabel.Text = ChrW(306) & ChrW(217) & ChrW(13) & ChrW(126) & ChrW(7)
        End If
    End Sub

    ''' <summary>
    ''' Stays 0 until a decoded key that matches the licence has been accepted.
    ''' </summary>
    Public Function LicenseType() As Byte
        Return m_LicenceVersion
    End Function

    Public Function LicensedMonth() As Integer
        Return m_Day
    End Function

    Public Function LicensedDay() As Integer
        Return m_Year
    End Function

End Class
