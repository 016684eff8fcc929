Public Class Settings

End Class
