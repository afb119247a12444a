' Stand-in for the Crystal Reports shared types (CrystalDecisions.Shared): only the ones the
' program names. ExportOptions is named only as the type beside the toolbox picture of the
' Cached* report components; the stand-in exports nothing.
Namespace CrystalDecisions.Shared

    ''' <summary>
    ''' Page margins in twips (1440 to the inch).
    ''' </summary>
    Public Structure PageMargins
        Public leftMargin As Integer
        Public topMargin As Integer
        Public rightMargin As Integer
        Public bottomMargin As Integer

        Public Sub New(ByVal leftMargin As Integer, ByVal topMargin As Integer, ByVal rightMargin As Integer, ByVal bottomMargin As Integer)
            Me.leftMargin = leftMargin
            Me.topMargin = topMargin
            Me.rightMargin = rightMargin
            Me.bottomMargin = bottomMargin
        End Sub
    End Structure

    ''' <summary>
    ''' The paper codes are the printer's (frmReport reads 5 as Legal and 9 as A4); 0 is none
    ''' named by the report.
    ''' </summary>
    Public Enum PaperSize
        DefaultPaperSize = 0
    End Enum

    Public Class ExportOptions
    End Class

    ''' <summary>
    ''' What a cached report is asked for; the Cached* components ignore it.
    ''' </summary>
    Public Class RequestContext
    End Class

End Namespace
