Partial Class Haubtansicht
    Inherits System.Windows.Forms.Form

End Class
