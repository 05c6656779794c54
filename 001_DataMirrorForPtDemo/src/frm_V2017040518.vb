''' <summary>
''' Shown without waiting while fn_DbIsVersion2017040518 tells the user that the stored database is
''' older than version 20.17040518 and the DataMirror folder must be emptied.
''' </summary>
Friend NotInheritable Class frm_V2017040518

    Private Sub CloseButton_Click(sender As Object, e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
