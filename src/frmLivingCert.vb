''' <summary>हयातीचा दाखला: rows in tblLivingCert; Print hands frmReport ReportMode "LivingCert".</summary>
Public Class frmLivingCert
    Inherits frmPersonDakhla

    Public Sub New()
        MyBase.New("tblLivingCert", "Living", "हयातीचा दाखला", "LivingCert")
    End Sub
End Class
