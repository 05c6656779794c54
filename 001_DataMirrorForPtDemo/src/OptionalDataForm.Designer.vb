<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionalDataForm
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
        Me.IncludeChartHistoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeChartPurgeDataCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeCustomerHistoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeEmployeeDirectDepositDataCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeEmployeeEEDetailCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeEmployeeERDetailCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeEmployeePayInfoCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeEmployeePayrollDetailCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeJrnlHdrDirectDepositCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeLineItemAttributesCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeLineItemComponentsCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeLineItemHistoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeLineItemPriceLevelsCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeVendorHistoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeAttachmentsCheckBox = New System.Windows.Forms.CheckBox()
        Me.IncludeBudgetsCheckBox = New System.Windows.Forms.CheckBox()
        Me.StartingPeriodLabel = New System.Windows.Forms.Label()
        Me.StartingPeriodUpDown = New System.Windows.Forms.NumericUpDown()
        Me.JournalStartDateLabel = New System.Windows.Forms.Label()
        Me.JournalStartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CancelSaveButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'IncludeChartHistoryCheckBox
        '
        Me.IncludeChartHistoryCheckBox.AutoSize = True
        Me.IncludeChartHistoryCheckBox.Location = New System.Drawing.Point(15, 15)
        Me.IncludeChartHistoryCheckBox.Name = "IncludeChartHistoryCheckBox"
        Me.IncludeChartHistoryCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeChartHistoryCheckBox.TabIndex = 0
        Me.IncludeChartHistoryCheckBox.Text = "Chart History"
        Me.IncludeChartHistoryCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeChartPurgeDataCheckBox
        '
        Me.IncludeChartPurgeDataCheckBox.AutoSize = True
        Me.IncludeChartPurgeDataCheckBox.Location = New System.Drawing.Point(15, 38)
        Me.IncludeChartPurgeDataCheckBox.Name = "IncludeChartPurgeDataCheckBox"
        Me.IncludeChartPurgeDataCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeChartPurgeDataCheckBox.TabIndex = 1
        Me.IncludeChartPurgeDataCheckBox.Text = "Chart Purge Data"
        Me.IncludeChartPurgeDataCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeCustomerHistoryCheckBox
        '
        Me.IncludeCustomerHistoryCheckBox.AutoSize = True
        Me.IncludeCustomerHistoryCheckBox.Location = New System.Drawing.Point(15, 61)
        Me.IncludeCustomerHistoryCheckBox.Name = "IncludeCustomerHistoryCheckBox"
        Me.IncludeCustomerHistoryCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeCustomerHistoryCheckBox.TabIndex = 2
        Me.IncludeCustomerHistoryCheckBox.Text = "Customer History"
        Me.IncludeCustomerHistoryCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeEmployeeDirectDepositDataCheckBox
        '
        Me.IncludeEmployeeDirectDepositDataCheckBox.AutoSize = True
        Me.IncludeEmployeeDirectDepositDataCheckBox.Location = New System.Drawing.Point(15, 84)
        Me.IncludeEmployeeDirectDepositDataCheckBox.Name = "IncludeEmployeeDirectDepositDataCheckBox"
        Me.IncludeEmployeeDirectDepositDataCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeEmployeeDirectDepositDataCheckBox.TabIndex = 3
        Me.IncludeEmployeeDirectDepositDataCheckBox.Text = "Employee Direct Deposit Data"
        Me.IncludeEmployeeDirectDepositDataCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeEmployeeEEDetailCheckBox
        '
        Me.IncludeEmployeeEEDetailCheckBox.AutoSize = True
        Me.IncludeEmployeeEEDetailCheckBox.Location = New System.Drawing.Point(15, 107)
        Me.IncludeEmployeeEEDetailCheckBox.Name = "IncludeEmployeeEEDetailCheckBox"
        Me.IncludeEmployeeEEDetailCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeEmployeeEEDetailCheckBox.TabIndex = 4
        Me.IncludeEmployeeEEDetailCheckBox.Text = "Employee EEDetail"
        Me.IncludeEmployeeEEDetailCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeEmployeeERDetailCheckBox
        '
        Me.IncludeEmployeeERDetailCheckBox.AutoSize = True
        Me.IncludeEmployeeERDetailCheckBox.Location = New System.Drawing.Point(15, 130)
        Me.IncludeEmployeeERDetailCheckBox.Name = "IncludeEmployeeERDetailCheckBox"
        Me.IncludeEmployeeERDetailCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeEmployeeERDetailCheckBox.TabIndex = 5
        Me.IncludeEmployeeERDetailCheckBox.Text = "Employee ERDetail"
        Me.IncludeEmployeeERDetailCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeEmployeePayInfoCheckBox
        '
        Me.IncludeEmployeePayInfoCheckBox.AutoSize = True
        Me.IncludeEmployeePayInfoCheckBox.Location = New System.Drawing.Point(15, 153)
        Me.IncludeEmployeePayInfoCheckBox.Name = "IncludeEmployeePayInfoCheckBox"
        Me.IncludeEmployeePayInfoCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeEmployeePayInfoCheckBox.TabIndex = 6
        Me.IncludeEmployeePayInfoCheckBox.Text = "Employee Pay Info"
        Me.IncludeEmployeePayInfoCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeEmployeePayrollDetailCheckBox
        '
        Me.IncludeEmployeePayrollDetailCheckBox.AutoSize = True
        Me.IncludeEmployeePayrollDetailCheckBox.Location = New System.Drawing.Point(15, 176)
        Me.IncludeEmployeePayrollDetailCheckBox.Name = "IncludeEmployeePayrollDetailCheckBox"
        Me.IncludeEmployeePayrollDetailCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeEmployeePayrollDetailCheckBox.TabIndex = 7
        Me.IncludeEmployeePayrollDetailCheckBox.Text = "Employee Payroll Detail"
        Me.IncludeEmployeePayrollDetailCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeJrnlHdrDirectDepositCheckBox
        '
        Me.IncludeJrnlHdrDirectDepositCheckBox.AutoSize = True
        Me.IncludeJrnlHdrDirectDepositCheckBox.Location = New System.Drawing.Point(235, 15)
        Me.IncludeJrnlHdrDirectDepositCheckBox.Name = "IncludeJrnlHdrDirectDepositCheckBox"
        Me.IncludeJrnlHdrDirectDepositCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeJrnlHdrDirectDepositCheckBox.TabIndex = 8
        Me.IncludeJrnlHdrDirectDepositCheckBox.Text = "Jrnl Hdr Direct Deposit"
        Me.IncludeJrnlHdrDirectDepositCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeLineItemAttributesCheckBox
        '
        Me.IncludeLineItemAttributesCheckBox.AutoSize = True
        Me.IncludeLineItemAttributesCheckBox.Location = New System.Drawing.Point(235, 38)
        Me.IncludeLineItemAttributesCheckBox.Name = "IncludeLineItemAttributesCheckBox"
        Me.IncludeLineItemAttributesCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeLineItemAttributesCheckBox.TabIndex = 9
        Me.IncludeLineItemAttributesCheckBox.Text = "Line Item Attributes"
        Me.IncludeLineItemAttributesCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeLineItemComponentsCheckBox
        '
        Me.IncludeLineItemComponentsCheckBox.AutoSize = True
        Me.IncludeLineItemComponentsCheckBox.Location = New System.Drawing.Point(235, 61)
        Me.IncludeLineItemComponentsCheckBox.Name = "IncludeLineItemComponentsCheckBox"
        Me.IncludeLineItemComponentsCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeLineItemComponentsCheckBox.TabIndex = 10
        Me.IncludeLineItemComponentsCheckBox.Text = "Line Item Components"
        Me.IncludeLineItemComponentsCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeLineItemHistoryCheckBox
        '
        Me.IncludeLineItemHistoryCheckBox.AutoSize = True
        Me.IncludeLineItemHistoryCheckBox.Location = New System.Drawing.Point(235, 84)
        Me.IncludeLineItemHistoryCheckBox.Name = "IncludeLineItemHistoryCheckBox"
        Me.IncludeLineItemHistoryCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeLineItemHistoryCheckBox.TabIndex = 11
        Me.IncludeLineItemHistoryCheckBox.Text = "Line Item History"
        Me.IncludeLineItemHistoryCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeLineItemPriceLevelsCheckBox
        '
        Me.IncludeLineItemPriceLevelsCheckBox.AutoSize = True
        Me.IncludeLineItemPriceLevelsCheckBox.Location = New System.Drawing.Point(235, 107)
        Me.IncludeLineItemPriceLevelsCheckBox.Name = "IncludeLineItemPriceLevelsCheckBox"
        Me.IncludeLineItemPriceLevelsCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeLineItemPriceLevelsCheckBox.TabIndex = 12
        Me.IncludeLineItemPriceLevelsCheckBox.Text = "Line Item Price Levels"
        Me.IncludeLineItemPriceLevelsCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeVendorHistoryCheckBox
        '
        Me.IncludeVendorHistoryCheckBox.AutoSize = True
        Me.IncludeVendorHistoryCheckBox.Location = New System.Drawing.Point(235, 130)
        Me.IncludeVendorHistoryCheckBox.Name = "IncludeVendorHistoryCheckBox"
        Me.IncludeVendorHistoryCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeVendorHistoryCheckBox.TabIndex = 13
        Me.IncludeVendorHistoryCheckBox.Text = "Vendor History"
        Me.IncludeVendorHistoryCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeAttachmentsCheckBox
        '
        Me.IncludeAttachmentsCheckBox.AutoSize = True
        Me.IncludeAttachmentsCheckBox.Location = New System.Drawing.Point(235, 153)
        Me.IncludeAttachmentsCheckBox.Name = "IncludeAttachmentsCheckBox"
        Me.IncludeAttachmentsCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeAttachmentsCheckBox.TabIndex = 14
        Me.IncludeAttachmentsCheckBox.Text = "Attachments"
        Me.IncludeAttachmentsCheckBox.UseVisualStyleBackColor = True
        '
        'IncludeBudgetsCheckBox
        '
        Me.IncludeBudgetsCheckBox.AutoSize = True
        Me.IncludeBudgetsCheckBox.Location = New System.Drawing.Point(235, 176)
        Me.IncludeBudgetsCheckBox.Name = "IncludeBudgetsCheckBox"
        Me.IncludeBudgetsCheckBox.Size = New System.Drawing.Size(200, 17)
        Me.IncludeBudgetsCheckBox.TabIndex = 15
        Me.IncludeBudgetsCheckBox.Text = "Budgets"
        Me.IncludeBudgetsCheckBox.UseVisualStyleBackColor = True
        '
        'StartingPeriodLabel
        '
        Me.StartingPeriodLabel.AutoSize = True
        Me.StartingPeriodLabel.Location = New System.Drawing.Point(12, 208)
        Me.StartingPeriodLabel.Name = "StartingPeriodLabel"
        Me.StartingPeriodLabel.Size = New System.Drawing.Size(83, 13)
        Me.StartingPeriodLabel.TabIndex = 16
        Me.StartingPeriodLabel.Text = "Starting period:"
        '
        'StartingPeriodUpDown
        '
        Me.StartingPeriodUpDown.Location = New System.Drawing.Point(120, 206)
        Me.StartingPeriodUpDown.Name = "StartingPeriodUpDown"
        Me.StartingPeriodUpDown.Size = New System.Drawing.Size(60, 20)
        Me.StartingPeriodUpDown.TabIndex = 17
        '
        'JournalStartDateLabel
        '
        Me.JournalStartDateLabel.AutoSize = True
        Me.JournalStartDateLabel.Location = New System.Drawing.Point(12, 237)
        Me.JournalStartDateLabel.Name = "JournalStartDateLabel"
        Me.JournalStartDateLabel.Size = New System.Drawing.Size(98, 13)
        Me.JournalStartDateLabel.TabIndex = 18
        Me.JournalStartDateLabel.Text = "Journal start date:"
        '
        'JournalStartDatePicker
        '
        Me.JournalStartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.JournalStartDatePicker.Location = New System.Drawing.Point(120, 233)
        Me.JournalStartDatePicker.Name = "JournalStartDatePicker"
        Me.JournalStartDatePicker.Size = New System.Drawing.Size(100, 20)
        Me.JournalStartDatePicker.TabIndex = 19
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(290, 270)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 20
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CancelSaveButton
        '
        Me.CancelSaveButton.Location = New System.Drawing.Point(371, 270)
        Me.CancelSaveButton.Name = "CancelSaveButton"
        Me.CancelSaveButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelSaveButton.TabIndex = 21
        Me.CancelSaveButton.Text = "Cancel"
        Me.CancelSaveButton.UseVisualStyleBackColor = True
        '
        'OptionalDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 305)
        Me.Controls.Add(Me.CancelSaveButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.JournalStartDatePicker)
        Me.Controls.Add(Me.JournalStartDateLabel)
        Me.Controls.Add(Me.StartingPeriodUpDown)
        Me.Controls.Add(Me.StartingPeriodLabel)
        Me.Controls.Add(Me.IncludeBudgetsCheckBox)
        Me.Controls.Add(Me.IncludeAttachmentsCheckBox)
        Me.Controls.Add(Me.IncludeVendorHistoryCheckBox)
        Me.Controls.Add(Me.IncludeLineItemPriceLevelsCheckBox)
        Me.Controls.Add(Me.IncludeLineItemHistoryCheckBox)
        Me.Controls.Add(Me.IncludeLineItemComponentsCheckBox)
        Me.Controls.Add(Me.IncludeLineItemAttributesCheckBox)
        Me.Controls.Add(Me.IncludeJrnlHdrDirectDepositCheckBox)
        Me.Controls.Add(Me.IncludeEmployeePayrollDetailCheckBox)
        Me.Controls.Add(Me.IncludeEmployeePayInfoCheckBox)
        Me.Controls.Add(Me.IncludeEmployeeERDetailCheckBox)
        Me.Controls.Add(Me.IncludeEmployeeEEDetailCheckBox)
        Me.Controls.Add(Me.IncludeEmployeeDirectDepositDataCheckBox)
        Me.Controls.Add(Me.IncludeCustomerHistoryCheckBox)
        Me.Controls.Add(Me.IncludeChartPurgeDataCheckBox)
        Me.Controls.Add(Me.IncludeChartHistoryCheckBox)
        Me.AcceptButton = Me.SaveButton
        Me.CancelButton = Me.CancelSaveButton
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "OptionalDataForm"
        Me.Text = "Optional Data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IncludeChartHistoryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeChartPurgeDataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeCustomerHistoryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeEmployeeDirectDepositDataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeEmployeeEEDetailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeEmployeeERDetailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeEmployeePayInfoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeEmployeePayrollDetailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeJrnlHdrDirectDepositCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeLineItemAttributesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeLineItemComponentsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeLineItemHistoryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeLineItemPriceLevelsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeVendorHistoryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeAttachmentsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeBudgetsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartingPeriodLabel As System.Windows.Forms.Label
    Friend WithEvents StartingPeriodUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents JournalStartDateLabel As System.Windows.Forms.Label
    Friend WithEvents JournalStartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CancelSaveButton As System.Windows.Forms.Button
End Class
