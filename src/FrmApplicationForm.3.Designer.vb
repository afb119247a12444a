Partial Class FrmApplicationForm
    Inherits System.Windows.Forms.Form

End Class
