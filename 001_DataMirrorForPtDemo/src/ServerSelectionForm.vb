''' <summary>
''' Asks for the SQL Server name after the connection test failed. OK leaves it in Globals.bzb;
''' Cancel leaves Globals.bzb empty, which stops the start-up.
''' </summary>
Friend NotInheritable Class ServerSelectionForm

    Private Sub ServerSelectionForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ServerNameTextBox.Text = Globals.bzc
    End Sub

    Private Sub SelectButton_Click(sender As Object, e As System.EventArgs) Handles SelectButton.Click
        Globals.bzb = ServerNameTextBox.Text.Trim
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CancelSelectButton_Click(sender As Object, e As System.EventArgs) Handles CancelSelectButton.Click
        Globals.bzb = String.Empty
        Me.Close()
    End Sub

End Class
