Public Class Lizenz

End Class
