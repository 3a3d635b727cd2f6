Namespace SplitterOrientation
Partial Public Class DefaultVB
End Class
End Namespace
