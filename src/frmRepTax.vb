''' <summary>
''' The tax summary: the figures of frmRep1, which frmReport copies into rptTax (MakeRepTax).
''' </summary>
Public Class frmRepTax
End Class
