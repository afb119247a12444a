''' <summary>
''' Tax summary of this GP for the years typed here. rptTax takes its figures from frmRepTax
''' (MakeRepTax), so they are worked out there before the report opens.
''' </summary>
Public Class frmRepTaxNew

    Private Sub frmRepTaxNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtSun1.Text = frmSplash.txtSun1.Text
        txtSun2.Text = frmSplash.txtSun2.Text
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        frmRepTax.cmbDistrict.Text = frmSplash.lblDistrict.Text
        frmRepTax.cmbTaluka.Text = frmSplash.lblTaluka.Text
        frmRepTax.cmbGram.Text = frmSplash.lblGram.Text
        frmRepTax.txtSun1.Text = txtSun1.Text
        frmRepTax.txtSun2.Text = txtSun2.Text
        frmRepTax.ShowFigures()

        ReportMode = "RepTax"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
