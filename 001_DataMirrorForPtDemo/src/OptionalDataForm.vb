''' <summary>
''' Shows the optional data settings (GetOptionalData) and saves them through PutOptionalData.
''' </summary>
Friend NotInheritable Class OptionalDataForm

    Private Sub OptionalDataForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        AppFunctions.GetOptionalData()

        IncludeChartHistoryCheckBox.Checked = Globals.g_bIncludeChartHistory
        IncludeChartPurgeDataCheckBox.Checked = Globals.g_bIncludeChartPurgeData
        IncludeCustomerHistoryCheckBox.Checked = Globals.g_bIncludeCustomerHistory
        IncludeEmployeeDirectDepositDataCheckBox.Checked = Globals.g_bIncludeEmployeeDirectDepositData
        IncludeEmployeeEEDetailCheckBox.Checked = Globals.g_bIncludeEmployeeEEDetail
        IncludeEmployeeERDetailCheckBox.Checked = Globals.g_bIncludeEmployeeERDetail
        IncludeEmployeePayInfoCheckBox.Checked = Globals.g_bIncludeEmployeePayInfo
        IncludeEmployeePayrollDetailCheckBox.Checked = Globals.g_bIncludeEmployeePayrollDetail
        IncludeJrnlHdrDirectDepositCheckBox.Checked = Globals.g_bIncludeJrnlHdrDirectDeposit
        IncludeLineItemAttributesCheckBox.Checked = Globals.g_bIncludeLineItemAttributes
        IncludeLineItemComponentsCheckBox.Checked = Globals.g_bIncludeLineItemComponents
        IncludeLineItemHistoryCheckBox.Checked = Globals.g_bIncludeLineItemHistory
        IncludeLineItemPriceLevelsCheckBox.Checked = Globals.g_bIncludeLineItemPriceLevels
        IncludeVendorHistoryCheckBox.Checked = Globals.g_bIncludeVendorHistory
        IncludeAttachmentsCheckBox.Checked = Globals.g_bIncludeAttachments
        IncludeBudgetsCheckBox.Checked = Globals.g_bIncludeBudgets
        StartingPeriodUpDown.Value = Globals.g_nStartingPeriod
        JournalStartDatePicker.Value = AppSettings.kh

    End Sub

    Private Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click

        Globals.g_bIncludeChartHistory = IncludeChartHistoryCheckBox.Checked
        Globals.g_bIncludeChartPurgeData = IncludeChartPurgeDataCheckBox.Checked
        Globals.g_bIncludeCustomerHistory = IncludeCustomerHistoryCheckBox.Checked
        Globals.g_bIncludeEmployeeDirectDepositData = IncludeEmployeeDirectDepositDataCheckBox.Checked
        Globals.g_bIncludeEmployeeEEDetail = IncludeEmployeeEEDetailCheckBox.Checked
        Globals.g_bIncludeEmployeeERDetail = IncludeEmployeeERDetailCheckBox.Checked
        Globals.g_bIncludeEmployeePayInfo = IncludeEmployeePayInfoCheckBox.Checked
        Globals.g_bIncludeEmployeePayrollDetail = IncludeEmployeePayrollDetailCheckBox.Checked
        Globals.g_bIncludeJrnlHdrDirectDeposit = IncludeJrnlHdrDirectDepositCheckBox.Checked
        Globals.g_bIncludeLineItemAttributes = IncludeLineItemAttributesCheckBox.Checked
        Globals.g_bIncludeLineItemComponents = IncludeLineItemComponentsCheckBox.Checked
        Globals.g_bIncludeLineItemHistory = IncludeLineItemHistoryCheckBox.Checked
        Globals.g_bIncludeLineItemPriceLevels = IncludeLineItemPriceLevelsCheckBox.Checked
        Globals.g_bIncludeVendorHistory = IncludeVendorHistoryCheckBox.Checked
        Globals.g_bIncludeAttachments = IncludeAttachmentsCheckBox.Checked
        Globals.g_bIncludeBudgets = IncludeBudgetsCheckBox.Checked
        Globals.g_nStartingPeriod = CByte(StartingPeriodUpDown.Value)
        AppSettings.kh = JournalStartDatePicker.Value.Date

        AppFunctions.PutOptionalData()

        Me.Close()

    End Sub

    Private Sub CancelSaveButton_Click(sender As Object, e As System.EventArgs) Handles CancelSaveButton.Click
        Me.Close()
    End Sub

End Class
