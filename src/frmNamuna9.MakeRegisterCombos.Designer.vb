Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

    Public WithEvents cmbN9Gao As System.Windows.Forms.ComboBox
    Public WithEvents cmbSalAdd As System.Windows.Forms.ComboBox
End Class
