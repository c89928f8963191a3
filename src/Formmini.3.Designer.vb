Partial Class Formmini
    Inherits System.Windows.Forms.Form

End Class
