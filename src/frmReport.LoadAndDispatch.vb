Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The calling form has set ReportMode (and the query it reads) before Show, so the report is
    ''' filled once here. The margins panel stays hidden until the margins button asks for it.
    ''' </summary>
    Private Sub frmReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The flag is raised before the first fill and lowered again in frmReport_FormClosed, so
        ' it reads True for as long as this form is open.
        ReportFormIsOpen = True
        pnlSearch.Visible = False
        btnMargins.Visible = True
        ' tmpMargin is not reset here, so whatever value it already holds decides whether this
        ' first fill applies the four margin boxes.
        FillReport()
    End Sub

    ''' <summary>
    ''' Runs the Fill/Make routine for the current ReportMode. A mode with no routine leaves the
    ''' viewer empty.
    ''' </summary>
    Private Sub FillReport()
        ' Each mode string must match the one the calling form set, spelling included. For
        ' example, frmRepTaxNew sets "RepTax", which reaches MakeRepTax.
        Select Case ReportMode
            Case "Summery Report"
                FillSummeryReport2023()
            ' Both names share one routine, which takes its query from SqlForDirect for "Namuna8
            ' D" and from FrmApplicationFormNew's lblSql for "Summery New 2023".
            Case "Namuna8 D", "Summery New 2023"
                FillSummeryNew2024()
            Case "Summery New 1"
                ' This case passes the existing rpts1 rather than a new report instance, so every
                ' refill hands that same object to FillFromQuery.
                FillFromQuery(FrmApplicationFormNew.lblSql.Text, "tblApplicationNew", rpts1)
            Case "Summery New 2"
                FillFromQuery(FrmApplicationFormNew.lblSql.Text, "tblApplicationNew", New RptSummeryNewPart1)
            Case "Ferkar"
                FillFromQuery(FrmApplicationFormNew.lblSql.Text, "tblApplicationNew", New RptFerakarni)
            Case "Summery New Parola"
                FillFromQuery(FrmApplicationFormNew.lblSql.Text, "tblApplicationNew", New RptSummeryNewVisheshPani)
            Case "Summery New Cad"
                FillFromQuery(FrmApplicationFormNew.lblSql.Text, "tblApplicationNew", New RptSummeryNewVisheshPaniColor)
            Case "Summery"
                ' "Summery" reads SqlForDirect and fills tblApplication, not tblApplicationNew
                ' like the cases above it.
                FillFromQuery(SqlForDirect, "tblApplication", New RptSummery)
            Case "Namuna10Receipt"
                FillNamuna10Receipt()
            Case "Namuna10ReceiptWithPani"
                FillNamuna10ReceiptPani()
            Case "DRegister"
                FillDakhlaRegistar()
            Case "Toilet"
                FillToiletDakhla()
            Case "NoDues"
                FillNoDuesDakhla()
            Case "Widow"
                FillWidowCertificate()
            Case "Receipt"
                FillReceipt()
            Case "Niradhar"
                FillNiradharDakhla()
            Case "Vivah"
                FillVivahDakhla()
            Case "Vartnuk"
                FillVartnukDakhla()
            Case "Report1"
                MakeReport1()
            Case "RepTax"
                ' frmRepTaxNew calls frmRepTax.ShowFigures before it shows this form, so the
                ' figures MakeRepTax copies are already worked out.
                MakeRepTax()
            Case "Index"
                FillFromQuery(frmRepIndexNew.lblSqlQuery.Text, "tblApplicationNew", New RptIndexNew)
            Case "Ferfar"
                FillFromQuery(frmFerfar.lblSql.Text, "tblFerfar", New rptFerfar)
            Case "Rahiwashi"
                FillFromQuery(frmRahiwashiDakhala.lblSql.Text, "tblRahiwashi", New rptRahiwashi)
            Case "Daridrya"
                FillFromQuery(frmDaridryaDakhla.lblSql.Text, "tblDaridrya", New rptDaridrya)
            Case "Electrict"
                FillFromQuery(frmElectrictMeter.lblSql.Text, "tblElectrict", New rptElectrictMeter)
            Case "NoLabh"
                FillFromQuery(frmNoLabh.lblSql.Text, "tblLabh", New rptNoLabh)
            Case "LivingCert"
                FillFromQuery(frmLivingCert.lblSql.Text, "tblLivingCert", New rptLivingCert)
            Case "JanmAnu"
                FillFromQuery(frmJanmAnu.lblSql.Text, "tblJanmAnu", New rptJanmAnu)
            Case "Berojgar"
                FillFromQuery(frmBerojgar.lblSql.Text, "tblBerojgar", New rptBerojgar)
            Case "FerfarRegister"
                FillFerfarRegister()
            ' All of these names go to one routine; a name left out of this list falls through the
            ' Select and leaves the viewer empty.
            Case "Namuna92020", "Namuna92020Big", "Namuna92020PagewiseTotal", "Namuna92020Sut", "Namuna9Gen2020", "Namuna9Gen2020Sut", "Namuna9W2020", "Namuna9W2020Sut", "Namuna92020Parola", "Namuna9Gen2020Parola", "Namuna9W2020Parola", "Namuna9W2020ParolaPG2", "Namuna92020ParolaWithSafai", "Namuna92020ParolaWithSafaiBig", "Namuna9k2020", "Namuna9k22020", "Namuna9kColor", "Namuna9k1Thete2020", "MagniLekh2020", "Namuna9k2020Parola", "Namuna9k2020ParolaSafai", "Namuna9k22020VisheshPaniWithSafai", "Namuna9k22020VisheshPaniWithSafaiWoSafai", "Namuna9k2020Sut", "MagniLekh2020Sut"
                FillNamuna92020()
            Case "Namuna9p2", "Namuna9p2Big", "Namuna9Genp2", "Namuna9Panip2", "Namuna9p2Safai", "Namuna9p2VisheshPani", "Namuna9Genp2VisheshPani", "Namuna92020ParolaWithSafaiBigPG2"
                FillNamuna9Page2()
            Case "Namuna9AllVasuliGen", "Namuna9AllVasuliPani", "Namuna9AllVasuliGenVishesh", "Namuna9AllVasuliVisheshPanikar", "Namuna9AllVasuliVisheshPanikarSafai"
                FillNamuna9Vasuli()
            Case "Namuna10Receipt2020"
                FillNamuna10Receipt2020()
            Case "N7 PAVTI"
                FillNamuna7Pavti()
            Case "NonPani", "WithPani"
                FillNamuna10Statement()
            ' FillGoshwara picks the layout by mode. Plain "Goshwara" lands in its Else branch and
            ' gets rptGoshwara.
            Case "Goshwara", "Goshwara1", "GoshwaraVishesh", "Goshwara1Vishesh"
                FillGoshwara()
            Case "LogReport"
                FillLogReport()
            ' Here the mode string is spelled the same as the routine's name.
            Case "FillNamuna7VasuliReport"
                FillNamuna7VasuliReport()
            Case "Namuna9 D", "Namuna9k D"
                ' Inside, "Namuna9k D" gets rpnNamuna9k1 and "Namuna9 D" gets rptNamuna9, both
                ' filled from the query left in SqlForDirect.
                FillNamuna9D()
            Case "Janm"
                FillFromQuery(frmJanmachaDakhla.lblSql.Text, "tblJanmDakhla", New rptJanmDakhla)
            Case "Mrutyu"
                FillFromQuery(frmMrutyuchaDakhla.lblSql.Text, "tblMrutyuDakhla", New rptMrutyuDakhla)
            Case "JanmRegistar"
                FillFromQuery(frmCertificate.LblSql.Text, "tblJanmDakhla", New rptJanmRegister)
        End Select
    End Sub

    Private Sub frmReport_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ReportFormIsOpen = False
    End Sub

    ''' <summary>
    ''' Prints the report in the viewer to the printer chosen in dlgPrint. The report is late
    ''' bound, as in FillSummeryReport2023.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, btnPrintImg.Click
        ' A mode with no routine leaves ReportSource unset, and then the print buttons do nothing.
        If CrystalReportViewer1.ReportSource Is Nothing Then Exit Sub
        If dlgPrint.ShowDialog = DialogResult.OK Then
            ' Because the variable is typed Object, PrintOptions and PrintToPrinter are resolved
            ' at run time on whichever report class was bound.
            Dim rpt As Object = CrystalReportViewer1.ReportSource
            ' The printer name is set first, so the print goes to the printer picked in the
            ' dialog.
            rpt.PrintOptions.PrinterName = dlgPrint.PrinterSettings.PrinterName
            ' The copies, collation and page range are passed straight from the dialog's
            ' PrinterSettings.
            rpt.PrintToPrinter(dlgPrint.PrinterSettings.Copies, dlgPrint.PrinterSettings.Collate, dlgPrint.PrinterSettings.FromPage, dlgPrint.PrinterSettings.ToPage)
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click, btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the margins panel with the report's own margins, or the ones saved for it.
    ''' </summary>
    Private Sub btnMargins_Click(sender As Object, e As EventArgs) Handles btnMargins.Click
        GetPageMarjins()
        ' This runs second, so anything it writes to the boxes replaces what GetPageMarjins put
        ' there.
        GetPageMArjinsFromTable()
        lblMsg.Text = "--"
        pnlSearch.Visible = True
        ' BringToFront puts the panel above the viewer and the other controls that share its
        ' parent.
        pnlSearch.BringToFront()
        ' The margins button is hidden while the panel is open and comes back in
        ' btnExitSearch_Click.
        btnMargins.Visible = False
    End Sub

    Private Sub btnExitSearch_Click(sender As Object, e As EventArgs) Handles btnExitSearch.Click, btnExitSearchImg.Click
        pnlSearch.Visible = False
        btnMargins.Visible = True
    End Sub

    ''' <summary>
    ''' Fills the report again with the margins typed in the boxes.
    ''' </summary>
    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click, btnSetImg.Click
        ' The whole fill runs again, database query included, because the Fill routines read
        ' tmpMargin and the four boxes only while they build a new report.
        tmpMargin = True
        FillReport()
    End Sub

    ''' <summary>
    ''' Fills the report again with its designed margins and shows them in the boxes.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click, btnResetImg.Click
        tmpMargin = False
        ' With tmpMargin False, the Fill routines skip ApplyPageMargins, so the new report keeps
        ' the margins it was designed with.
        FillReport()
        ' This runs after the refill, so it reads the newly built report rather than the one that
        ' was replaced.
        GetPageMarjins()
    End Sub

End Class
