''' <summary>
''' Picks the company folder (the one holding COMPANY.DDB). OK leaves the folder in Globals.g_sCompanyFolder and
''' the company's name in Globals.g_sCompanyTitle, for SaveCompanyData; the cancel flags tell the callers
''' whether a company was chosen.
''' </summary>
Friend NotInheritable Class CompanySelectForm

    Private Sub CompanySelectForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Closing the form any other way than OK counts as a cancel.
        Globals.g_bUI_Canceled = True
        CompanyPathTextBox.Text = Globals.g_sCompanyFolder
    End Sub

    Private Sub BrowseButton_Click(sender As Object, e As System.EventArgs) Handles BrowseButton.Click
        FolderDialog.SelectedPath = CompanyPathTextBox.Text
        If FolderDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CompanyPathTextBox.Text = FolderDialog.SelectedPath
        End If
    End Sub

    Private Sub SelectButton_Click(sender As Object, e As System.EventArgs) Handles SelectButton.Click
        Dim sPath As String = CompanyPathTextBox.Text.Trim.TrimEnd("\"c)

        If Not IO.File.Exists(sPath & "\COMPANY.DDB") Then
            MessageBox.Show("COMPANY.DDB not found in " & sPath, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Globals.g_sCompanyFolder = sPath
        Globals.g_sCompanyTitle = ReadCompanyName(sPath)
        Globals.g_bUI_Canceled = False
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CancelSelectButton_Click(sender As Object, e As System.EventArgs) Handles CancelSelectButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The name in the folder's company information file; the folder name when it can't be read.
    ''' </summary>
    Private Function ReadCompanyName(ByVal sPath As String) As String
        Dim oBtrv As New Btrieve
        Dim oCompany As New CompanyInformation
        Dim ptNames As New PublicDefinitions.PeachtreeTableNames
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim sName As String = String.Empty

        If oBtrv.btOpen(sPath & "\" & ptNames.CompanyInformation, -2) = bts.OK Then
            oCompany.Initialize(oBtrv.ThreadIndex)
            If oBtrv.btStepFirst(0) = bts.OK Then sName = oCompany.Name.TrimEnd()
            oBtrv.btClose()
        End If

        If String.IsNullOrEmpty(sName) Then sName = IO.Path.GetFileName(sPath)
        Return sName
    End Function

End Class
