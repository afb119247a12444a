''' <summary>शौचालय दाखला: rows in tblToilet; Print hands frmReport ReportMode "Toilet".</summary>
Public Class FrmLatrinDakhla
    Inherits frmPersonDakhla

    Public Sub New()
        MyBase.New("tblToilet", "Toilet", "शौचालय दाखला", "Toilet")
    End Sub
End Class
