Option Explicit On
Option Strict On

Partial Class ds_JobEstimates
    Partial Public Class JobEstimateDataTable
    End Class

    Partial Public Class JobEstimateRow
    End Class
End Class
