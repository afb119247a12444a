''' <summary>बेरोजगाराचा दाखला: rows in tblBerojgar; Print hands frmReport ReportMode "Berojgar".</summary>
Public Class frmBerojgar
    Inherits frmPersonDakhla

    Public Sub New()
        MyBase.New("tblBerojgar", "Berojgar", "बेरोजगाराचा दाखला", "Berojgar")
    End Sub
End Class
