' The code hides its strings behind these numbers; this class holds no text and decodes none: every lookup returns String.Empty.
Friend NotInheritable Class ResourceStrings

    Private Sub New()
    End Sub

    Friend Shared Function GetString(ByVal id As Integer) As String
        Return String.Empty
    End Function

End Class
