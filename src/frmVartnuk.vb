''' <summary>चांगल्या वर्तणुकीचा दाखला: rows in tblVartnuk; Print hands frmReport ReportMode "Vartnuk".</summary>
Public Class frmVartnuk
    Inherits frmPersonDakhla

    Public Sub New()
        MyBase.New("tblVartnuk", "Vartnuk", "चांगल्या वर्तणुकीचा दाखला", "Vartnuk")
    End Sub
End Class
