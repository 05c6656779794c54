Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomerHistoryRow
        Inherits Global.System.Data.DataRow
    End Class
End Class
