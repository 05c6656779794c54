<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompanySelectForm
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
        Me.CompanyPathLabel = New System.Windows.Forms.Label()
        Me.CompanyPathTextBox = New System.Windows.Forms.TextBox()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.SelectButton = New System.Windows.Forms.Button()
        Me.CancelSelectButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CompanyPathLabel
        '
        Me.CompanyPathLabel.AutoSize = True
        Me.CompanyPathLabel.Location = New System.Drawing.Point(12, 15)
        Me.CompanyPathLabel.Name = "CompanyPathLabel"
        Me.CompanyPathLabel.Size = New System.Drawing.Size(89, 13)
        Me.CompanyPathLabel.TabIndex = 0
        Me.CompanyPathLabel.Text = "Company folder:"
        '
        'CompanyPathTextBox
        '
        Me.CompanyPathTextBox.Location = New System.Drawing.Point(15, 33)
        Me.CompanyPathTextBox.Name = "CompanyPathTextBox"
        Me.CompanyPathTextBox.Size = New System.Drawing.Size(330, 20)
        Me.CompanyPathTextBox.TabIndex = 1
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(351, 31)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(75, 23)
        Me.BrowseButton.TabIndex = 2
        Me.BrowseButton.Text = "Browse..."
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'FolderDialog
        '
        Me.FolderDialog.ShowNewFolderButton = False
        '
        'SelectButton
        '
        Me.SelectButton.Location = New System.Drawing.Point(270, 70)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectButton.TabIndex = 3
        Me.SelectButton.Text = "OK"
        Me.SelectButton.UseVisualStyleBackColor = True
        '
        'CancelSelectButton
        '
        Me.CancelSelectButton.Location = New System.Drawing.Point(351, 70)
        Me.CancelSelectButton.Name = "CancelSelectButton"
        Me.CancelSelectButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelSelectButton.TabIndex = 4
        Me.CancelSelectButton.Text = "Cancel"
        Me.CancelSelectButton.UseVisualStyleBackColor = True
        '
        'CompanySelectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(438, 105)
        Me.Controls.Add(Me.CancelSelectButton)
        Me.Controls.Add(Me.SelectButton)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.CompanyPathTextBox)
        Me.Controls.Add(Me.CompanyPathLabel)
        Me.AcceptButton = Me.SelectButton
        Me.CancelButton = Me.CancelSelectButton
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "CompanySelectForm"
        Me.Text = "Select Company"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CompanyPathLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SelectButton As System.Windows.Forms.Button
    Friend WithEvents CancelSelectButton As System.Windows.Forms.Button
End Class
