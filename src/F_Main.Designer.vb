Partial Class F_
    Inherits System.Windows.Forms.Form

End Class
