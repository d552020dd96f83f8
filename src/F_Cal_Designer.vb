Partial Class F_Cal
    Inherits System.Windows.Forms.Form

End Class
