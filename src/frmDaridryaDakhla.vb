''' <summary>दारिद्र्य रेषेखालील दाखला: rows in tblDaridrya; Print hands frmReport ReportMode "Daridrya".</summary>
Public Class frmDaridryaDakhla
    Inherits frmPersonDakhla

    Public Sub New()
        MyBase.New("tblDaridrya", "Daridrya", "दारिद्र्य रेषेखालील दाखला", "Daridrya")
    End Sub
End Class
