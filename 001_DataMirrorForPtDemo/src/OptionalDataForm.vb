''' <summary>
''' Shows the optional data settings (GetOptionalData) and saves them through PutOptionalData.
''' </summary>
Friend NotInheritable Class OptionalDataForm

    Private Sub OptionalDataForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        AppFunctions.GetOptionalData()

        IncludeChartHistoryCheckBox.Checked = Globals.can
        IncludeChartPurgeDataCheckBox.Checked = Globals.cao
        IncludeCustomerHistoryCheckBox.Checked = Globals.cap
        IncludeEmployeeDirectDepositDataCheckBox.Checked = Globals.caq
        IncludeEmployeeEEDetailCheckBox.Checked = Globals.car
        IncludeEmployeeERDetailCheckBox.Checked = Globals.cas
        IncludeEmployeePayInfoCheckBox.Checked = Globals.cat
        IncludeEmployeePayrollDetailCheckBox.Checked = Globals.cau
        IncludeJrnlHdrDirectDepositCheckBox.Checked = Globals.cav
        IncludeLineItemAttributesCheckBox.Checked = Globals.caw
        IncludeLineItemComponentsCheckBox.Checked = Globals.cax
        IncludeLineItemHistoryCheckBox.Checked = Globals.cay
        IncludeLineItemPriceLevelsCheckBox.Checked = Globals.caz
        IncludeVendorHistoryCheckBox.Checked = Globals.cba
        IncludeAttachmentsCheckBox.Checked = Globals.cbb
        IncludeBudgetsCheckBox.Checked = Globals.cbc
        StartingPeriodUpDown.Value = Globals.cbg
        JournalStartDatePicker.Value = AppSettings.kh

    End Sub

    Private Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click

        Globals.can = IncludeChartHistoryCheckBox.Checked
        Globals.cao = IncludeChartPurgeDataCheckBox.Checked
        Globals.cap = IncludeCustomerHistoryCheckBox.Checked
        Globals.caq = IncludeEmployeeDirectDepositDataCheckBox.Checked
        Globals.car = IncludeEmployeeEEDetailCheckBox.Checked
        Globals.cas = IncludeEmployeeERDetailCheckBox.Checked
        Globals.cat = IncludeEmployeePayInfoCheckBox.Checked
        Globals.cau = IncludeEmployeePayrollDetailCheckBox.Checked
        Globals.cav = IncludeJrnlHdrDirectDepositCheckBox.Checked
        Globals.caw = IncludeLineItemAttributesCheckBox.Checked
        Globals.cax = IncludeLineItemComponentsCheckBox.Checked
        Globals.cay = IncludeLineItemHistoryCheckBox.Checked
        Globals.caz = IncludeLineItemPriceLevelsCheckBox.Checked
        Globals.cba = IncludeVendorHistoryCheckBox.Checked
        Globals.cbb = IncludeAttachmentsCheckBox.Checked
        Globals.cbc = IncludeBudgetsCheckBox.Checked
        Globals.cbg = CByte(StartingPeriodUpDown.Value)
        AppSettings.kh = JournalStartDatePicker.Value.Date

        AppFunctions.PutOptionalData()

        Me.Close()

    End Sub

    Private Sub CancelSaveButton_Click(sender As Object, e As System.EventArgs) Handles CancelSaveButton.Click
        Me.Close()
    End Sub

End Class
