''' <summary>
''' Print hands frmReport a query through lblSql and ReportMode "FerfarRegister": the transfers in
''' tblFerfar between two dates, sorted by transfer number. Exit closes the form.
''' </summary>
Public Class frmFerfarRegister

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        ' BETWEEN includes transfers on both the from date and the to date.
        Me.lblSql.Text = "Select * from tblFerfar where Ferfar_Date between @tmpFromDate and @tmpToDate order by Ferfar_ID asc"

        ReportMode = "FerfarRegister"

        ' frmReport opens docked and borderless inside MDI, with no control box.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmReport.Show()
    End Sub
End Class
