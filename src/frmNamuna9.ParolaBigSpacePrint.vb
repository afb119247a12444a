' Sets up the shared report form as a borderless child filling the main window, and opens it for
' the selected village with the query text and report mode stored beforehand.
Imports ClosedXML.Excel

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    Private Sub Label45_Click(sender As Object, e As EventArgs) Handles Label45.Click

    End Sub

    Private Sub PictureBox28_Click(sender As Object, e As EventArgs) Handles btnPrint9AllParolaWithSafaiBigSpacePG2.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        ' Holds the chosen village for the @VarVillage parameter in the query.
        VarVillage = cmbVillage.Text
        ' Rows are sorted by App_MalakID, then App_SrNo.
        lblSql.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees from tblApplicationNEw where App_Village=@VarVillage order by App_MalakID asc,App_SrNo asc"
        ReportMode = "Namuna92020ParolaWithSafaiBigPG2"
        ' Called last, so the village, query and mode are already set when the form opens.
        frmReport.Show()
    End Sub

End Class
