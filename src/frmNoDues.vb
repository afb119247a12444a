''' <summary>थकबाकी नसल्याचा दाखला: rows in tblNoDues; Print hands frmReport ReportMode "NoDues".</summary>
Public Class frmNoDues
    Inherits frmPersonDakhla

    Public Sub New()
        MyBase.New("tblNoDues", "NoDues", "थकबाकी नसल्याचा दाखला", "NoDues")
    End Sub
End Class
