''' <summary>
''' Acts as a certificate menu: each clickable label opens one certificate, register or report form
''' as a child window of MDI, and two buttons close this menu. Most handlers follow one pattern:
''' assign the MDI parent, remove the border and minimise/maximise boxes, dock to fill, then show.
''' Three handlers keep a Fixed3D frame and position the child by hand after showing it. One handler
''' writes a query string into LblSql and sets ReportMode before opening frmReport. This form keeps
''' no state of its own beyond what these handlers write into other forms and that outside
''' ReportMode value.
''' </summary>
Public Class frmCertificate

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Each handler works on the project's default instance of its target form. Repeated clicks
    ''' therefore reuse the same window while it is open, and a new instance is created after it has
    ''' been closed. Setting MdiParent before Show makes the form appear inside the parent's client
    ''' area instead of as a top-level window. Dock Fill with no border then makes it cover that
    ''' whole area.
    ''' </summary>
    Private Sub lblRahiwashiDakhala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRahiwashiDakhala.Click
        frmRahiwashiDakhala.MdiParent = MDI
        frmRahiwashiDakhala.FormBorderStyle = FormBorderStyle.None
        frmRahiwashiDakhala.MinimizeBox = False
        frmRahiwashiDakhala.MaximizeBox = False
        frmRahiwashiDakhala.Dock = DockStyle.Fill
        frmRahiwashiDakhala.Show()
    End Sub

    ''' <summary>
    ''' Only this menu closes here. Forms opened from it have MDI as their parent, not this form, so
    ''' they stay open.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        frmJanmachaDakhla.MdiParent = MDI
        frmJanmachaDakhla.FormBorderStyle = FormBorderStyle.None
        frmJanmachaDakhla.MinimizeBox = False
        frmJanmachaDakhla.MaximizeBox = False
        frmJanmachaDakhla.Show()
        ' Dock is assigned after Show here, unlike the sibling handlers. The form first appears at
        ' its designed size and is then resized to fill the parent's client area.
        frmJanmachaDakhla.Dock = DockStyle.Fill

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        frmMrutyuchaDakhla.MdiParent = MDI
        frmMrutyuchaDakhla.FormBorderStyle = FormBorderStyle.None
        frmMrutyuchaDakhla.MinimizeBox = False
        frmMrutyuchaDakhla.MaximizeBox = False
        frmMrutyuchaDakhla.Dock = DockStyle.Fill
        frmMrutyuchaDakhla.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        frmDaridryaDakhla.MdiParent = MDI
        frmDaridryaDakhla.FormBorderStyle = FormBorderStyle.None
        frmDaridryaDakhla.MinimizeBox = False
        frmDaridryaDakhla.MaximizeBox = False
        frmDaridryaDakhla.Dock = DockStyle.Fill
        frmDaridryaDakhla.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        FrmLatrinDakhla.MdiParent = MDI
        FrmLatrinDakhla.FormBorderStyle = FormBorderStyle.None
        FrmLatrinDakhla.MinimizeBox = False
        FrmLatrinDakhla.MaximizeBox = False
        FrmLatrinDakhla.Dock = DockStyle.Fill
        FrmLatrinDakhla.Show()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        frmElectrictMeter.MdiParent = MDI
        frmElectrictMeter.FormBorderStyle = FormBorderStyle.None
        frmElectrictMeter.MinimizeBox = False
        frmElectrictMeter.MaximizeBox = False
        frmElectrictMeter.Dock = DockStyle.Fill
        frmElectrictMeter.Show()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        frmNoLabh.MdiParent = MDI
        frmNoLabh.FormBorderStyle = FormBorderStyle.None
        frmNoLabh.MinimizeBox = False
        frmNoLabh.MaximizeBox = False
        frmNoLabh.Dock = DockStyle.Fill
        frmNoLabh.Show()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        frmLivingCert.MdiParent = MDI
        frmLivingCert.FormBorderStyle = FormBorderStyle.None
        frmLivingCert.MinimizeBox = False
        frmLivingCert.MaximizeBox = False
        frmLivingCert.Dock = DockStyle.Fill
        frmLivingCert.Show()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        frmJanmAnu.MdiParent = MDI
        frmJanmAnu.FormBorderStyle = FormBorderStyle.None
        frmJanmAnu.MinimizeBox = False
        frmJanmAnu.MaximizeBox = False
        frmJanmAnu.Dock = DockStyle.Fill
        frmJanmAnu.Show()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        frmVartnuk.MdiParent = MDI
        frmVartnuk.FormBorderStyle = FormBorderStyle.None
        frmVartnuk.MinimizeBox = False
        frmVartnuk.MaximizeBox = False
        frmVartnuk.Dock = DockStyle.Fill
        frmVartnuk.Show()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        frmNiradhar.MdiParent = MDI
        ' This child is not docked. It keeps a Fixed3D frame, and its position is set by hand once
        ' it is visible.
        frmNiradhar.FormBorderStyle = FormBorderStyle.Fixed3D

        frmNiradhar.MinimizeBox = False
        frmNiradhar.MaximizeBox = False
        frmNiradhar.Show()
        ' Left is twice this menu's width, measured in pixels within the MDI client area. For
        ' example, a 300-pixel-wide menu puts the child's left edge at 600 and its top at 10.
        ' Because these lines run after Show, they override whatever start position the form took
        ' when it appeared.
        frmNiradhar.Left = Me.Width * 2
        frmNiradhar.Top = 10
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        frmVivah.MdiParent = MDI
        frmVivah.FormBorderStyle = FormBorderStyle.None
        frmVivah.MinimizeBox = False
        frmVivah.MaximizeBox = False
        frmVivah.Dock = DockStyle.Fill
        frmVivah.Show()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        frmNoDues.MdiParent = MDI
        frmNoDues.FormBorderStyle = FormBorderStyle.None
        frmNoDues.MinimizeBox = False
        frmNoDues.MaximizeBox = False
        frmNoDues.Dock = DockStyle.Fill
        frmNoDues.Show()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        frmWidow.MdiParent = MDI
        frmWidow.FormBorderStyle = FormBorderStyle.None
        frmWidow.MinimizeBox = False
        frmWidow.MaximizeBox = False
        frmWidow.Dock = DockStyle.Fill
        frmWidow.Show()
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        frmReceipt.MdiParent = MDI
        ' The receipt form uses the same manual placement as the Label9 handler: a Fixed3D frame,
        ' no docking, and Left and Top set after Show.
        frmReceipt.FormBorderStyle = FormBorderStyle.Fixed3D
        frmReceipt.MinimizeBox = False
        frmReceipt.MaximizeBox = False
        frmReceipt.Show()
        frmReceipt.Left = Me.Width * 2
        frmReceipt.Top = 10

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click


        ' The register form is placed the same way, at twice this menu's width from the left and
        ' 10 pixels from the top.
        frmDakhlaRegister.MdiParent = MDI
        frmDakhlaRegister.FormBorderStyle = FormBorderStyle.Fixed3D
        frmDakhlaRegister.MinimizeBox = False
        frmDakhlaRegister.MaximizeBox = False
        frmDakhlaRegister.Show()
        frmDakhlaRegister.Left = Me.Width * 2
        frmDakhlaRegister.Top = 10

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        frmBerojgar.MdiParent = MDI
        frmBerojgar.FormBorderStyle = FormBorderStyle.None
        frmBerojgar.MinimizeBox = False
        frmBerojgar.MaximizeBox = False
        frmBerojgar.Dock = DockStyle.Fill
        frmBerojgar.Show()
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Dim st As String
        st = ""

        ' The query selects every row and column of tblJanmDakhla. It is passed on through the
        ' Text of LblSql rather than as an argument.
        st = "Select * from tblJanmDakhla"
        LblSql.Text = st
        ' ReportMode and LblSql are both written before frmReport is shown. Keep this order if the
        ' report form reads them while loading.
        ReportMode = "JanmRegistar"
        frmReport.MdiParent = MDI
        ' Without a control box and border, the docked report shows no title-bar buttons. It can
        ' only be closed through its own controls or code.
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub btnCloseImg_Click(sender As Object, e As EventArgs) Handles btnCloseImg.Click
        ' This handler forwards to btnExit_Click, so both buttons share one closing path and any
        ' change to exit behaviour applies to both.
        btnExit_Click(sender, e)
    End Sub
End Class
