Public Class BigMap

End Class
