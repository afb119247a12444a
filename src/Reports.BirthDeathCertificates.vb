' More of the report classes (see Reports.vb): the birth and death certificates, which frmReport
' shows for the "Janm" and "Mrutyu" prints of frmJanmachaDakhla and frmMrutyuchaDakhla, from
' dsIndex's tblJanmDakhla and tblMrutyuDakhla.

Imports CrystalDecisions.CrystalReports.Engine

Public Class rptJanmDakhla
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptJanmDakhla.rpt"
        End Get
    End Property
End Class

Public Class rptMrutyuDakhla
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptMrutyuDakhla.rpt"
        End Get
    End Property
End Class
