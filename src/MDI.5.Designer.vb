Partial Class MDI
    Inherits System.Windows.Forms.Form

End Class
