<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServerSelectionForm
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
        Me.ServerNameLabel = New System.Windows.Forms.Label()
        Me.ServerNameTextBox = New System.Windows.Forms.TextBox()
        Me.SelectButton = New System.Windows.Forms.Button()
        Me.CancelSelectButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ServerNameLabel
        '
        Me.ServerNameLabel.AutoSize = True
        Me.ServerNameLabel.Location = New System.Drawing.Point(12, 15)
        Me.ServerNameLabel.Name = "ServerNameLabel"
        Me.ServerNameLabel.Size = New System.Drawing.Size(72, 13)
        Me.ServerNameLabel.TabIndex = 0
        Me.ServerNameLabel.Text = "SQL Server:"
        '
        'ServerNameTextBox
        '
        Me.ServerNameTextBox.Location = New System.Drawing.Point(15, 33)
        Me.ServerNameTextBox.Name = "ServerNameTextBox"
        Me.ServerNameTextBox.Size = New System.Drawing.Size(330, 20)
        Me.ServerNameTextBox.TabIndex = 1
        '
        'SelectButton
        '
        Me.SelectButton.Location = New System.Drawing.Point(189, 70)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectButton.TabIndex = 2
        Me.SelectButton.Text = "OK"
        Me.SelectButton.UseVisualStyleBackColor = True
        '
        'CancelSelectButton
        '
        Me.CancelSelectButton.Location = New System.Drawing.Point(270, 70)
        Me.CancelSelectButton.Name = "CancelSelectButton"
        Me.CancelSelectButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelSelectButton.TabIndex = 3
        Me.CancelSelectButton.Text = "Cancel"
        Me.CancelSelectButton.UseVisualStyleBackColor = True
        '
        'ServerSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 105)
        Me.Controls.Add(Me.CancelSelectButton)
        Me.Controls.Add(Me.SelectButton)
        Me.Controls.Add(Me.ServerNameTextBox)
        Me.Controls.Add(Me.ServerNameLabel)
        Me.AcceptButton = Me.SelectButton
        Me.CancelButton = Me.CancelSelectButton
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ServerSelectionForm"
        Me.Text = "Server Selection"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ServerNameLabel As System.Windows.Forms.Label
    Friend WithEvents ServerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SelectButton As System.Windows.Forms.Button
    Friend WithEvents CancelSelectButton As System.Windows.Forms.Button
End Class
