Namespace MirroredDataDataSetTableAdapters

    Public Class JrnlHdrTableAdapter

        Public Sub New()
        End Sub

    End Class

End Namespace
