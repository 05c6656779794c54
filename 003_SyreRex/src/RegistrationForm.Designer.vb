<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class RegistrationForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistrationForm))
        Me.KeyBox = New Global.SyreRex.SyreRex.RegistrationBox()
        Me.EntryBox = New Global.SyreRex.SyreRex.RegistrationBox()
        Me.ActivateButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ActivationGroup = New System.Windows.Forms.GroupBox()
        Me.InstructionLabel = New System.Windows.Forms.Label()
        Me.EntryCaptionLabel = New System.Windows.Forms.Label()
        Me.KeyCaptionLabel = New System.Windows.Forms.Label()
        Me.ActivationHeadingLabel = New System.Windows.Forms.Label()
        Me.InfoGroup = New System.Windows.Forms.GroupBox()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.DaysValueLabel = New System.Windows.Forms.Label()
        Me.CountValueLabel = New System.Windows.Forms.Label()
        Me.ExpiryLabel = New System.Windows.Forms.Label()
        Me.TrialGroup = New System.Windows.Forms.GroupBox()
        Me.TrialHintLabel = New System.Windows.Forms.Label()
        Me.TrialNoticeLabel = New System.Windows.Forms.Label()
        Me.ValidateButton = New System.Windows.Forms.Button()
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.ToggleStatusLabel = New System.Windows.Forms.Label()
        Me.ToggleButton = New System.Windows.Forms.Button()
        Me.FooterGroup = New System.Windows.Forms.GroupBox()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ActivationGroup.SuspendLayout()
        Me.InfoGroup.SuspendLayout()
        Me.TrialGroup.SuspendLayout()
        Me.FooterGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'KeyBox
        '
        Me.KeyBox.CapitalLettersOnly = True
        Me.KeyBox.CharacterSetToUse = Global.SyreRex.SyreRex.RegistrationBox.CharacterSet.LetterOrDigit
        Me.KeyBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyBox.ForbiddenChars = String.Empty
        Me.KeyBox.Location = New System.Drawing.Point(9, 67)
        Me.KeyBox.Name = "KeyBox"
        Me.KeyBox.ReadOnly = True
        Me.KeyBox.Size = New System.Drawing.Size(312, 26)
        Me.KeyBox.TabIndex = 9
        '
        'EntryBox
        '
        Me.EntryBox.CapitalLettersOnly = True
        Me.EntryBox.CharacterSetToUse = Global.SyreRex.SyreRex.RegistrationBox.CharacterSet.LetterOrDigit
        Me.EntryBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryBox.ForbiddenChars = String.Empty
        Me.EntryBox.Location = New System.Drawing.Point(9, 110)
        Me.EntryBox.Name = "EntryBox"
        Me.EntryBox.ReadOnly = False
        Me.EntryBox.Size = New System.Drawing.Size(312, 26)
        Me.EntryBox.TabIndex = 10
        '
        'ActivateButton
        '
        Me.ActivateButton.BackColor = System.Drawing.Color.DarkSalmon
        Me.ActivateButton.Location = New System.Drawing.Point(245, 146)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Size = New System.Drawing.Size(75, 23)
        Me.ActivateButton.TabIndex = 5
        Me.ActivateButton.Text = "OK"
        Me.ActivateButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.DarkSalmon
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(234, 38)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(85, 23)
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.Text = "Cancel"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'ActivationGroup
        '
        Me.ActivationGroup.BackColor = System.Drawing.Color.PeachPuff
        Me.ActivationGroup.Controls.Add(Me.InstructionLabel)
        Me.ActivationGroup.Controls.Add(Me.EntryCaptionLabel)
        Me.ActivationGroup.Controls.Add(Me.KeyCaptionLabel)
        Me.ActivationGroup.Controls.Add(Me.ActivateButton)
        Me.ActivationGroup.Controls.Add(Me.KeyBox)
        Me.ActivationGroup.Controls.Add(Me.EntryBox)
        Me.ActivationGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivationGroup.Location = New System.Drawing.Point(12, 267)
        Me.ActivationGroup.Name = "ActivationGroup"
        Me.ActivationGroup.Size = New System.Drawing.Size(332, 178)
        Me.ActivationGroup.TabIndex = 1
        Me.ActivationGroup.TabStop = False
        Me.ActivationGroup.Text = "Register Licence"
        Me.ActivationGroup.Visible = False
        '
        'InstructionLabel
        '
        Me.InstructionLabel.Location = New System.Drawing.Point(40, 18)
        Me.InstructionLabel.Name = "InstructionLabel"
        Me.InstructionLabel.Size = New System.Drawing.Size(278, 30)
        Me.InstructionLabel.TabIndex = 0
        Me.InstructionLabel.Text = ""
        '
        'EntryCaptionLabel
        '
        Me.EntryCaptionLabel.AutoSize = True
        Me.EntryCaptionLabel.Location = New System.Drawing.Point(9, 52)
        Me.EntryCaptionLabel.Name = "EntryCaptionLabel"
        Me.EntryCaptionLabel.Size = New System.Drawing.Size(59, 13)
        Me.EntryCaptionLabel.TabIndex = 7
        Me.EntryCaptionLabel.Text = "New Code:"
        '
        'KeyCaptionLabel
        '
        Me.KeyCaptionLabel.AutoSize = True
        Me.KeyCaptionLabel.Location = New System.Drawing.Point(9, 95)
        Me.KeyCaptionLabel.Name = "KeyCaptionLabel"
        Me.KeyCaptionLabel.Size = New System.Drawing.Size(71, 13)
        Me.KeyCaptionLabel.TabIndex = 3
        Me.KeyCaptionLabel.Text = "Renew Key : "
        '
        'ActivationHeadingLabel
        '
        Me.ActivationHeadingLabel.AutoSize = True
        Me.ActivationHeadingLabel.Location = New System.Drawing.Point(18, 5)
        Me.ActivationHeadingLabel.Name = "ActivationHeadingLabel"
        Me.ActivationHeadingLabel.Size = New System.Drawing.Size(191, 13)
        Me.ActivationHeadingLabel.TabIndex = 0
        Me.ActivationHeadingLabel.Text = "Number Of Collector Computers Allowed"
        '
        'InfoGroup
        '
        Me.InfoGroup.BackColor = System.Drawing.Color.PeachPuff
        Me.InfoGroup.Controls.Add(Me.StatusLabel)
        Me.InfoGroup.Controls.Add(Me.DaysValueLabel)
        Me.InfoGroup.Controls.Add(Me.CountValueLabel)
        Me.InfoGroup.Controls.Add(Me.ExpiryLabel)
        Me.InfoGroup.Controls.Add(Me.CloseButton)
        Me.InfoGroup.Location = New System.Drawing.Point(12, 451)
        Me.InfoGroup.Name = "InfoGroup"
        Me.InfoGroup.Size = New System.Drawing.Size(332, 71)
        Me.InfoGroup.TabIndex = 8
        Me.InfoGroup.TabStop = False
        Me.InfoGroup.Text = "Licence"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(9, 48)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(74, 13)
        Me.StatusLabel.TabIndex = 6
        Me.StatusLabel.Text = "Version Type:"
        '
        'DaysValueLabel
        '
        Me.DaysValueLabel.AutoSize = True
        Me.DaysValueLabel.Location = New System.Drawing.Point(142, 22)
        Me.DaysValueLabel.Name = "DaysValueLabel"
        Me.DaysValueLabel.Size = New System.Drawing.Size(37, 13)
        Me.DaysValueLabel.TabIndex = 5
        Me.DaysValueLabel.Text = "Project"
        '
        'CountValueLabel
        '
        Me.CountValueLabel.AutoSize = True
        Me.CountValueLabel.Location = New System.Drawing.Point(142, 48)
        Me.CountValueLabel.Name = "CountValueLabel"
        Me.CountValueLabel.Size = New System.Drawing.Size(41, 13)
        Me.CountValueLabel.TabIndex = 4
        Me.CountValueLabel.Text = "Number"
        '
        'ExpiryLabel
        '
        Me.ExpiryLabel.AutoSize = True
        Me.ExpiryLabel.Location = New System.Drawing.Point(9, 22)
        Me.ExpiryLabel.Name = "ExpiryLabel"
        Me.ExpiryLabel.Size = New System.Drawing.Size(130, 13)
        Me.ExpiryLabel.TabIndex = 3
        Me.ExpiryLabel.Text = "Licence for (Company Name: "
        '
        'TrialGroup
        '
        Me.TrialGroup.BackColor = System.Drawing.Color.PeachPuff
        Me.TrialGroup.Controls.Add(Me.TrialHintLabel)
        Me.TrialGroup.Controls.Add(Me.TrialNoticeLabel)
        Me.TrialGroup.Controls.Add(Me.ValidateButton)
        Me.TrialGroup.Controls.Add(Me.CodeTextBox)
        Me.TrialGroup.Controls.Add(Me.CodeLabel)
        Me.TrialGroup.Controls.Add(Me.NameLabel)
        Me.TrialGroup.Controls.Add(Me.NameTextBox)
        Me.TrialGroup.Location = New System.Drawing.Point(12, 113)
        Me.TrialGroup.Name = "TrialGroup"
        Me.TrialGroup.Size = New System.Drawing.Size(331, 116)
        Me.TrialGroup.TabIndex = 9
        Me.TrialGroup.TabStop = False
        Me.TrialGroup.Text = "Renew Licence"
        '
        'TrialHintLabel
        '
        Me.TrialHintLabel.AutoSize = True
        Me.TrialHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrialHintLabel.Location = New System.Drawing.Point(29, 96)
        Me.TrialHintLabel.Name = "TrialHintLabel"
        Me.TrialHintLabel.Size = New System.Drawing.Size(258, 13)
        Me.TrialHintLabel.TabIndex = 6
        Me.TrialHintLabel.Text = "Register Below Value to Renew Licence For One Year"
        '
        'TrialNoticeLabel
        '
        Me.TrialNoticeLabel.AutoSize = True
        Me.TrialNoticeLabel.Location = New System.Drawing.Point(37, 20)
        Me.TrialNoticeLabel.Name = "TrialNoticeLabel"
        Me.TrialNoticeLabel.Size = New System.Drawing.Size(190, 13)
        Me.TrialNoticeLabel.TabIndex = 5
        Me.TrialNoticeLabel.Text = "Please Supply New Licence Information"
        '
        'ValidateButton
        '
        Me.ValidateButton.BackColor = System.Drawing.Color.DarkSalmon
        Me.ValidateButton.Location = New System.Drawing.Point(245, 71)
        Me.ValidateButton.Name = "ValidateButton"
        Me.ValidateButton.Size = New System.Drawing.Size(75, 23)
        Me.ValidateButton.TabIndex = 4
        Me.ValidateButton.Text = "OK"
        Me.ValidateButton.UseVisualStyleBackColor = False
        '
        'CodeTextBox
        '
        Me.CodeTextBox.Location = New System.Drawing.Point(144, 73)
        Me.CodeTextBox.Name = "CodeTextBox"
        Me.CodeTextBox.Size = New System.Drawing.Size(97, 20)
        Me.CodeTextBox.TabIndex = 3
        '
        'CodeLabel
        '
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Location = New System.Drawing.Point(6, 76)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(133, 13)
        Me.CodeLabel.TabIndex = 2
        Me.CodeLabel.Text = "New Licence Registration: "
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(8, 46)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(115, 13)
        Me.NameLabel.TabIndex = 1
        Me.NameLabel.Text = "Licence Renewal Text:"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(144, 43)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(176, 20)
        Me.NameTextBox.TabIndex = 0
        '
        'ToggleStatusLabel
        '
        Me.ToggleStatusLabel.AutoSize = True
        Me.ToggleStatusLabel.Location = New System.Drawing.Point(98, 241)
        Me.ToggleStatusLabel.Name = "ToggleStatusLabel"
        Me.ToggleStatusLabel.Size = New System.Drawing.Size(181, 13)
        Me.ToggleStatusLabel.TabIndex = 10
        Me.ToggleStatusLabel.Text = ""
        '
        'ToggleButton
        '
        Me.ToggleButton.BackColor = System.Drawing.Color.DarkSalmon
        Me.ToggleButton.Location = New System.Drawing.Point(67, 236)
        Me.ToggleButton.Name = "ToggleButton"
        Me.ToggleButton.Size = New System.Drawing.Size(25, 23)
        Me.ToggleButton.TabIndex = 11
        Me.ToggleButton.UseVisualStyleBackColor = False
        '
        'FooterGroup
        '
        Me.FooterGroup.BackColor = System.Drawing.Color.PeachPuff
        Me.FooterGroup.Controls.Add(Me.FooterLabel)
        Me.FooterGroup.Location = New System.Drawing.Point(12, 22)
        Me.FooterGroup.Name = "FooterGroup"
        Me.FooterGroup.Size = New System.Drawing.Size(332, 85)
        Me.FooterGroup.TabIndex = 12
        Me.FooterGroup.TabStop = False
        Me.FooterGroup.Text = ""
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Location = New System.Drawing.Point(37, 16)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(255, 65)
        Me.FooterLabel.TabIndex = 0
        Me.FooterLabel.Text = resources.GetString("FooterLabel.Text")
        '
        'RegistrationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(356, 525)
        Me.ControlBox = False
        Me.Controls.Add(Me.FooterGroup)
        Me.Controls.Add(Me.ToggleButton)
        Me.Controls.Add(Me.ToggleStatusLabel)
        Me.Controls.Add(Me.TrialGroup)
        Me.Controls.Add(Me.InfoGroup)
        Me.Controls.Add(Me.ActivationHeadingLabel)
        Me.Controls.Add(Me.ActivationGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegistrationForm"
        Me.Text = "Register Licence"
        Me.ActivationGroup.ResumeLayout(False)
        Me.ActivationGroup.PerformLayout()
        Me.InfoGroup.ResumeLayout(False)
        Me.InfoGroup.PerformLayout()
        Me.TrialGroup.ResumeLayout(False)
        Me.TrialGroup.PerformLayout()
        Me.FooterGroup.ResumeLayout(False)
        Me.FooterGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KeyBox As Global.SyreRex.SyreRex.RegistrationBox
    Friend WithEvents EntryBox As Global.SyreRex.SyreRex.RegistrationBox
    Friend WithEvents ActivateButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ActivationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EntryCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents KeyCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents InstructionLabel As System.Windows.Forms.Label
    Friend WithEvents ActivationHeadingLabel As System.Windows.Forms.Label
    Friend WithEvents InfoGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ExpiryLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DaysValueLabel As System.Windows.Forms.Label
    Friend WithEvents CountValueLabel As System.Windows.Forms.Label
    Friend WithEvents TrialGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ValidateButton As System.Windows.Forms.Button
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToggleStatusLabel As System.Windows.Forms.Label
    Friend WithEvents ToggleButton As System.Windows.Forms.Button
    Friend WithEvents TrialNoticeLabel As System.Windows.Forms.Label
    Friend WithEvents TrialHintLabel As System.Windows.Forms.Label
    Friend WithEvents FooterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FooterLabel As System.Windows.Forms.Label

End Class
