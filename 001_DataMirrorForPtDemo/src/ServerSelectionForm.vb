''' <summary>
''' Asks for the SQL Server name after the connection test failed. OK leaves it in Globals.g_sSelectedServer;
''' Cancel leaves Globals.g_sSelectedServer empty, which stops the start-up.
''' </summary>
Friend NotInheritable Class ServerSelectionForm

    Private Sub ServerSelectionForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ServerNameTextBox.Text = Globals.g_sDataSource
    End Sub

    Private Sub SelectButton_Click(sender As Object, e As System.EventArgs) Handles SelectButton.Click
        Globals.g_sSelectedServer = ServerNameTextBox.Text.Trim
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CancelSelectButton_Click(sender As Object, e As System.EventArgs) Handles CancelSelectButton.Click
        Globals.g_sSelectedServer = String.Empty
        Me.Close()
    End Sub

End Class
