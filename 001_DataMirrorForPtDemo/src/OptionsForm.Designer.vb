<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm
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
        Me.components = New System.ComponentModel.Container()
        Me.DataToMirrorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MirroredDataSet = New DataMirrorForPt_Demo.MirroredDataDataSet()
        Me.DataToMirrorTableAdapter = New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter()
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsTableAdapter = New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.OptionsTableAdapter()
        Me.FirstOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.SecondOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.FolderPathTextBox = New System.Windows.Forms.TextBox()
        Me.FolderPathLabel = New System.Windows.Forms.Label()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.FirstNumberTextBox = New System.Windows.Forms.TextBox()
        Me.FirstNumberLabel = New System.Windows.Forms.Label()
        Me.SecondNumberTextBox = New System.Windows.Forms.TextBox()
        Me.SecondNumberLabel = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.FlagOneCheckBox = New System.Windows.Forms.CheckBox()
        Me.FlagTwoCheckBox = New System.Windows.Forms.CheckBox()
        Me.FlagThreeCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.DataToMirrorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MirroredDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataToMirrorBindingSource
        '
        Me.DataToMirrorBindingSource.DataMember = "DataToMirror"
        Me.DataToMirrorBindingSource.DataSource = Me.MirroredDataSet
        '
        'MirroredDataSet
        '
        Me.MirroredDataSet.DataSetName = "MirroredDataDataSet"
        Me.MirroredDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataToMirrorTableAdapter
        '
        Me.DataToMirrorTableAdapter.ClearBeforeFill = True
        '
        'OptionsBindingSource
        '
        Me.OptionsBindingSource.DataMember = "Options"
        Me.OptionsBindingSource.DataSource = Me.MirroredDataSet
        '
        'OptionsTableAdapter
        '
        Me.OptionsTableAdapter.ClearBeforeFill = True
        '
        'FirstOptionCheckBox
        '
        Me.FirstOptionCheckBox.AutoSize = True
        Me.FirstOptionCheckBox.Location = New System.Drawing.Point(26, 21)
        Me.FirstOptionCheckBox.Name = "chkMirror_Update_Sprocs"
        Me.FirstOptionCheckBox.Size = New System.Drawing.Size(142, 17)
        Me.FirstOptionCheckBox.TabIndex = 1
        Me.FirstOptionCheckBox.Text = "Mirror Update Sprocs"
        Me.FirstOptionCheckBox.UseVisualStyleBackColor = True
        '
        'SecondOptionCheckBox
        '
        Me.SecondOptionCheckBox.AutoSize = True
        Me.SecondOptionCheckBox.Location = New System.Drawing.Point(26, 44)
        Me.SecondOptionCheckBox.Name = "chkShow_DataToMirror_Tab"
        Me.SecondOptionCheckBox.Size = New System.Drawing.Size(140, 17)
        Me.SecondOptionCheckBox.TabIndex = 2
        Me.SecondOptionCheckBox.Text = "Show DataToMirror Tab"
        Me.SecondOptionCheckBox.UseVisualStyleBackColor = True
        '
        'FolderPathTextBox
        '
        Me.FolderPathTextBox.Location = New System.Drawing.Point(26, 173)
        Me.FolderPathTextBox.Multiline = True
        Me.FolderPathTextBox.Name = "txtELVOTIA_Mirror_Folder"
        Me.FolderPathTextBox.Size = New System.Drawing.Size(403, 60)
        Me.FolderPathTextBox.TabIndex = 3
        '
        'FolderPathLabel
        '
        Me.FolderPathLabel.AutoSize = True
        Me.FolderPathLabel.Location = New System.Drawing.Point(23, 155)
        Me.FolderPathLabel.Name = "lblTitle_For_ELVOTIA_Mirror_Folder"
        Me.FolderPathLabel.Size = New System.Drawing.Size(80, 13)
        Me.FolderPathLabel.TabIndex = 4
        Me.FolderPathLabel.Text = "ELVOTIA Filenames:"
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(26, 239)
        Me.BrowseButton.Name = "btnMirror_Folder_Browse"
        Me.BrowseButton.Size = New System.Drawing.Size(118, 26)
        Me.BrowseButton.TabIndex = 5
        Me.BrowseButton.Text = "Browse..."
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'FirstNumberTextBox
        '
        Me.FirstNumberTextBox.Location = New System.Drawing.Point(26, 121)
        Me.FirstNumberTextBox.Name = "txtGrid_Col_Len"
        Me.FirstNumberTextBox.Size = New System.Drawing.Size(30, 20)
        Me.FirstNumberTextBox.TabIndex = 6
        Me.FirstNumberTextBox.Text = "50"
        '
        'FirstNumberLabel
        '
        Me.FirstNumberLabel.AutoSize = True
        Me.FirstNumberLabel.Location = New System.Drawing.Point(60, 124)
        Me.FirstNumberLabel.Name = "lblTitle_GridColumnLength"
        Me.FirstNumberLabel.Size = New System.Drawing.Size(101, 13)
        Me.FirstNumberLabel.TabIndex = 7
        Me.FirstNumberLabel.Text = "Grid Column Length."
        '
        'SecondNumberTextBox
        '
        Me.SecondNumberTextBox.Location = New System.Drawing.Point(185, 122)
        Me.SecondNumberTextBox.Name = "txtGrid_Alert_Minutes"
        Me.SecondNumberTextBox.Size = New System.Drawing.Size(30, 20)
        Me.SecondNumberTextBox.TabIndex = 8
        Me.SecondNumberTextBox.Text = "480"
        '
        'SecondNumberLabel
        '
        Me.SecondNumberLabel.AutoSize = True
        Me.SecondNumberLabel.Location = New System.Drawing.Point(221, 124)
        Me.SecondNumberLabel.Name = "lblTitle_GridAleartInMinutes"
        Me.SecondNumberLabel.Size = New System.Drawing.Size(65, 13)
        Me.SecondNumberLabel.TabIndex = 9
        Me.SecondNumberLabel.Text = "Grid Alerts."
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(324, 272)
        Me.SaveButton.Name = "btnOptionsClose_Button"
        Me.SaveButton.Size = New System.Drawing.Size(103, 27)
        Me.SaveButton.TabIndex = 10
        Me.SaveButton.Text = "Save and Close"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'FlagOneCheckBox
        '
        Me.FlagOneCheckBox.AutoSize = True
        Me.FlagOneCheckBox.Location = New System.Drawing.Point(297, 21)
        Me.FlagOneCheckBox.Name = "chkClose_Immediately_After_Load"
        Me.FlagOneCheckBox.Size = New System.Drawing.Size(102, 17)
        Me.FlagOneCheckBox.TabIndex = 13
        Me.FlagOneCheckBox.Text = "Close After Load"
        Me.FlagOneCheckBox.UseVisualStyleBackColor = True
        '
        'FlagTwoCheckBox
        '
        Me.FlagTwoCheckBox.AutoSize = True
        Me.FlagTwoCheckBox.Location = New System.Drawing.Point(297, 44)
        Me.FlagTwoCheckBox.Name = "chkIncludeMirrorMenuItem"
        Me.FlagTwoCheckBox.Size = New System.Drawing.Size(142, 17)
        Me.FlagTwoCheckBox.TabIndex = 14
        Me.FlagTwoCheckBox.Text = "Include Mirror Menu Item"
        Me.FlagTwoCheckBox.UseVisualStyleBackColor = True
        '
        'FlagThreeCheckBox
        '
        Me.FlagThreeCheckBox.AutoSize = True
        Me.FlagThreeCheckBox.Location = New System.Drawing.Point(297, 68)
        Me.FlagThreeCheckBox.Name = "chkIncludeMirrorRunBuildScript"
        Me.FlagThreeCheckBox.Size = New System.Drawing.Size(135, 17)
        Me.FlagThreeCheckBox.TabIndex = 15
        Me.FlagThreeCheckBox.Text = "Run BuildScriptToMirror"
        Me.FlagThreeCheckBox.UseVisualStyleBackColor = True
        '
        'OptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.FlagThreeCheckBox)
        Me.Controls.Add(Me.FlagTwoCheckBox)
        Me.Controls.Add(Me.FlagOneCheckBox)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.SecondNumberLabel)
        Me.Controls.Add(Me.SecondNumberTextBox)
        Me.Controls.Add(Me.FirstNumberLabel)
        Me.Controls.Add(Me.FirstNumberTextBox)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.FolderPathLabel)
        Me.Controls.Add(Me.FolderPathTextBox)
        Me.Controls.Add(Me.SecondOptionCheckBox)
        Me.Controls.Add(Me.FirstOptionCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Options_Button"
        Me.Text = "Options"
        CType(Me.DataToMirrorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MirroredDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExtraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataToMirrorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MirroredDataSet As DataMirrorForPt_Demo.MirroredDataDataSet
    Friend WithEvents DataToMirrorTableAdapter As DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter
    Friend WithEvents OptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OptionsTableAdapter As DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.OptionsTableAdapter
    Friend WithEvents FirstOptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SecondOptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FolderPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FolderPathLabel As System.Windows.Forms.Label
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents FirstNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstNumberLabel As System.Windows.Forms.Label
    Friend WithEvents SecondNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondNumberLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents FlagOneCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FlagTwoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FlagThreeCheckBox As System.Windows.Forms.CheckBox
End Class
