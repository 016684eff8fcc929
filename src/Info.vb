Public Class Info

End Class
