''' <summary>निराधार दाखला: rows in tblNiradhar; Print hands frmReport ReportMode "Niradhar".</summary>
Public Class frmNiradhar
    Inherits frmPersonDakhla

    Public Sub New()
        MyBase.New("tblNiradhar", "Niradhar", "निराधार दाखला", "Niradhar")
    End Sub
End Class
