Partial Class Config
    Inherits System.Windows.Forms.Form

End Class
