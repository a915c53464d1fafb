Partial Class day_movment
    Inherits System.Windows.Forms.Form

End Class
