''' <summary>
''' Puts a date-range register query into its label, sets the shared report mode, and shows the
''' report form as a borderless child filling the MDI window.
''' </summary>
Public Class frmDakhlaRegister

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Dim tmpQuery As String = ""

        ' The date parameters are not given values in this method.
        tmpQuery = "Select * from tblDakhlaRegister where RegDate between @tmpFromDate and @tmpToDate"

        Me.lblSql.Text = tmpQuery

        ReportMode = "DRegister"

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmReport.Show()
    End Sub
End Class
