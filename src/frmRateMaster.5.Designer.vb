Partial Class frmRateMaster
    Inherits System.Windows.Forms.Form

End Class
