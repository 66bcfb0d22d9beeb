Partial Class Fm1
    Inherits System.Windows.Forms.Form

End Class
