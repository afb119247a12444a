''' <summary>
''' Opens the shared report form as a full-size MDI child in log-report mode for the chosen date
''' range, with the viewer's print and export buttons hidden; the image buttons reuse the show and
''' exit handlers.
''' </summary>
Public Class frmoutwordRegister

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnShow_Click(sender As System.Object, e As System.EventArgs) Handles btnShow.Click
        Me.Cursor = Cursors.WaitCursor
        ' The dates, query text and ReportMode are all set before frmReport.Show is called.
        FromDate = dt1.Value
        toDate = dt2.Value
        lblSql.Text = "Select * from tblPrintLog"
        frmReport.MdiParent = MDI
        ReportMode = "LogReport"
        frmReport.Dock = DockStyle.Fill
        frmReport.CrystalReportViewer1.Zoom(75)
        frmReport.CrystalReportViewer1.ShowPrintButton = False
        frmReport.CrystalReportViewer1.ShowExportButton = False
        frmReport.Show()
        ' The arrow cursor comes back only if every step above succeeds.
        Me.Cursor = Cursors.Arrow
    End Sub


    Private Sub btnShowImg_Click(sender As Object, e As EventArgs) Handles btnShowImg.Click
        btnShow_Click(sender, e)
    End Sub

    Private Sub btnCloseImg_Click(sender As Object, e As EventArgs) Handles btnCloseImg.Click
        btnExit_Click(sender, e)
    End Sub
End Class
