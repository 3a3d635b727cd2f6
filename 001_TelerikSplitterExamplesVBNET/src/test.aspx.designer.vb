Partial Public Class test
End Class
