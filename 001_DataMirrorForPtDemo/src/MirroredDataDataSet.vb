Partial Class MirroredDataDataSet
    Partial Class LineItemHistoryDataTable

    End Class

End Class
