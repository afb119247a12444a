Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

    Public WithEvents cmbDelVillage As ComboBox
    Public WithEvents cmbDelSal As ComboBox
End Class
