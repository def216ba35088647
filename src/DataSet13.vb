Partial Public Class DataSet13
End Class
