Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

End Class
