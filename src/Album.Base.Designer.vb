Partial Class Album
    Inherits System.Windows.Forms.Form

End Class
