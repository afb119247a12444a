Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' frmReport as the forms open it: the program started from frmSplash, the form opened inside MDI,
''' its print sets ReportMode (and the query frmReport reads) and shows frmReport, whose Load fills
''' the viewer. One test per report family frmReport fills, and one for its own buttons.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class ReportTests

    ' A village of these tests' own, so rows other tests leave in a shared database do not count.
    Const Village As String = "चिखली"

    <SetUp>
    Public Sub StartProgram()
        ' Runs before the early return, so it also happens when the program from an earlier test
        ' is reused.
        CloseMessageBoxes()
        ' When MDI is already visible, the program and its database from an earlier test are kept,
        ' so rows accumulate across tests and each test filters on its own Village.
        If DefaultForm("MDI").Visible Then Return
        ' The fresh database has to exist before the splash starts the program, or the program
        ' would open against the old one.
        TestDatabase.Fresh()
        Dim splash As Form = DefaultForm("frmSplash")
        splash.Show()
        Click(splash, "btnStart")
    End Sub

    <TearDown>
    Public Sub CloseReport()
        ' Closes only while the program reports frmReport open, so a test that already closed it
        ' with btnExit needs no second Close.
        If EGramsevakPro.ReportFormIsOpen Then DefaultForm("frmReport").Close()
    End Sub

    Shared Function Report() As Form
        Dim frm As Form = DefaultForm("frmReport")
        ' Every helper below goes through this, so each read of the viewer also checks that
        ' frmReport is shown as an MDI child.
        Assert.That(frm.Visible AndAlso frm.MdiParent Is DefaultForm("MDI"), "frmReport shows inside MDI")
        Return frm
    End Function

    Shared Function ReportSource() As ReportDocument
        ' The viewer's ReportSource is read late-bound and cast to ReportDocument, so tests can
        ' check its concrete report class and PrintOptions.
        Return CType(CallByName(Find(Report(), "CrystalReportViewer1"), "ReportSource", CallType.Get), ReportDocument)
    End Function

    ''' <summary>The rows the viewer shows for a data table of the report.</summary>
    Shared Function Rows(table As String) As DataTable
        Dim viewer As Control = Find(Report(), "CrystalReportViewer1")
        ' Tabs are matched on the title text before the first space, so a title such as "tblX (3)"
        ' matches "tblX"; First throws when no tab has that table.
        Dim page As TabPage = viewer.Controls.OfType(Of TabControl).First.TabPages.Cast(Of TabPage).First(Function(p) p.Text.Split(" "c)(0) = table)
        ' The grid's DataSource is cast directly, so a source other than a DataTable makes this
        ' throw.
        Return CType(page.Controls.OfType(Of DataGridView).First.DataSource, DataTable)
    End Function

    ''' <summary>The texts the viewer shows for the report's named text objects.</summary>
    Shared Function Texts() As Dictionary(Of String, String)
        Dim viewer As Control = Find(Report(), "CrystalReportViewer1")
        ' Each item's text becomes the key and its second subitem the value; ToDictionary throws
        ' if two text objects share a name.
        Return viewer.Controls.OfType(Of ListView).First.Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.Text, Function(i) i.SubItems(1).Text)
    End Function

    ''' <summary>MDI › CERTIFICATES › दाखले रजिस्टर, a date range, Print; gives the register form.</summary>
    Shared Function PrintDakhlaRegister(fromDate As Date, toDate As Date) As Form
        Dim mdi As Form = DefaultForm("MDI")
        ' Items.Find with True also searches drop-down items, and the (0) throws if the menu item
        ' is missing.
        mdi.Controls.OfType(Of MenuStrip).First.Items.Find("ToolStripMenuItem6", True)(0).PerformClick()
        ' Clicking Label18 on frmCertificate is the step that is expected to open the register
        ' form.
        Click(DefaultForm("frmCertificate"), "Label18")
        Dim frm As Form = DefaultForm("frmDakhlaRegister")
        Assert.That(frm.Visible, "frmDakhlaRegister opens")
        CType(Find(frm, "dtFromDate"), DateTimePicker).Value = fromDate
        CType(Find(frm, "dtToDate"), DateTimePicker).Value = toDate
        Click(frm, "btnPrint")
        ' The mode the print leaves behind decides which report frmReport loads.
        Assert.That(EGramsevakPro.ReportMode, [Is].EqualTo("DRegister"))
        Return frm
    End Function

    <Test>
    Public Sub DakhlaRegisterShowsTheCertificatesOfThePeriod()
        ' One certificate falls inside the printed month and the other in the month after it, so
        ' the range must exclude the second.
        EGramsevakPro.ModifyData("Insert into tblDakhlaRegister (RegDakhla,RegName,RegDate,RegDakhlaNo,RegFee,RegVillage1,RegVillage2) values ('जन्माचा दाखला','सीता जाधव',#2031-03-10#,'7',20,'" & Village & "','" & Village & "')")
        EGramsevakPro.ModifyData("Insert into tblDakhlaRegister (RegDakhla,RegName,RegDate,RegDakhlaNo,RegFee,RegVillage1,RegVillage2) values ('मृत्यूचा दाखला','रामराव पाटील',#2031-04-02#,'8',20,'" & Village & "','" & Village & "')")
        Dim frm As Form = PrintDakhlaRegister(New Date(2031, 3, 1), New Date(2031, 3, 31))

        Assert.That(ReportSource(), [Is].InstanceOf(Of EGramsevakPro.rptDakhlaRegister))
        Dim t As DataTable = Rows("tblDakhlaRegistar")
        Assert.That(t.Rows.Count, [Is].EqualTo(1), "only the certificate of March")
        Assert.That(t.Rows(0)("DakhlaName"), [Is].EqualTo("सीता जाधव"))
        Assert.That(t.Rows(0)("DakhlaFee"), [Is].EqualTo(20))
        ' The title must carry the gram name that the splash form shows in lblGram.
        Assert.That(Texts()("txtTitle"), Does.Contain(Find(DefaultForm("frmSplash"), "lblGram").Text))
        Assert.That(Find(Report(), "pnlSearch").Visible, [Is].False, "the margins panel waits for its button")
        Assert.That(EGramsevakPro.ReportFormIsOpen)
        Click(frm, "btnExit")
    End Sub

    <Test>
    Public Sub Namuna10ReceiptShowsTheFiguresOfTheReceiptForm()
        ' frmNamuna9 opens it this way and copies the picked row's figures into it.
        Dim frm As Form = DefaultForm("frmNamuna10Receipt")
        ' MdiParent is set before Show, so the form opens inside MDI, as frmNamuna9 would open it.
        frm.MdiParent = DefaultForm("MDI")
        frm.Show()
        Find(frm, "txtName").Text = "सीता जाधव"
        Find(frm, "txtPropNo").Text = "12"
        ' All thirteen amount boxes start at 0, so only the figures set below differ from zero.
        For Each box In {"txtPendingGhar1", "txtChaluGhar1", "txtTotalGhar1", "txtPendingDiwa1", "txtChaluDiwa1", "txtTotalDiwa1", "txtPendingArogya1", "txtChaluArogya1", "txtTotalArogya1", "txtDand1", "txtPendingPani1", "txtChaluPani1", "txtTotalPani1"}
            Find(frm, box).Text = "0"
        Next
        Find(frm, "txtPendingGhar1").Text = "100"
        Find(frm, "txtChaluGhar1").Text = "50"
        Find(frm, "txtTotalGhar1").Text = "150"
        Find(frm, "txtTotalDiwa1").Text = "20"
        Click(frm, "btnPrintGharImg")
        Assert.That(EGramsevakPro.ReportMode, [Is].EqualTo("Namuna10Receipt"))
        Assert.That(ReportSource(), [Is].InstanceOf(Of EGramsevakPro.rptNamuna10Pavti))
        Dim t = Texts()
        Assert.That(t("txtName1"), [Is].EqualTo("सीता जाधव"))
        Assert.That(t("txtBillNo"), [Is].EqualTo(Find(frm, "txtReceiptNo").Text), "the receipt number the form counted from tblNamuna10Receipt")
        ' 170 comes from the house total of 150 plus the lamp total of 20, with every other total
        ' at 0.
        Assert.That(t("txtTotal"), [Is].EqualTo("170"))
        ' frmReport is closed so that the water print shows it again and Report() can check it.
        DefaultForm("frmReport").Close()

        ' The water figures are set only now, so the second print uses the water button's own mode
        ' and report class.
        Find(frm, "txtChaluPani1").Text = "40"
        Find(frm, "txtTotalPani1").Text = "40"
        Click(frm, "btnPrintPaniImg")
        Assert.That(EGramsevakPro.ReportMode, [Is].EqualTo("Namuna10ReceiptWithPani"))
        Assert.That(ReportSource(), [Is].InstanceOf(Of EGramsevakPro.rptNamuna10PavtiPani))
        Assert.That(Texts()("TotalPani1"), [Is].EqualTo("40"))
        frm.Close()
    End Sub

    <Test>
    Public Sub MarginsAreSetSavedAndResetPrintPrintsAndCloseCloses()
        EGramsevakPro.ModifyData("Insert into tblDakhlaRegister (RegDakhla,RegName,RegDate,RegDakhlaNo,RegFee,RegVillage1,RegVillage2) values ('जन्माचा दाखला','गीता पवार',#2032-05-10#,'9',20,'" & Village & "','" & Village & "')")
        ' The register form stays open: Set fills the report again from its query.
        Dim frm As Form = PrintDakhlaRegister(New Date(2032, 5, 1), New Date(2032, 5, 31))
        Dim rep As Form = Report()

        Click(rep, "btnMargins")
        Assert.That(Find(rep, "pnlSearch").Visible)
        ' Before any change, the panel shows the report's own margin, 0.
        Assert.That(Find(rep, "txtLeft").Text, [Is].EqualTo("0"), "the report's own margins")
        Find(rep, "txtLeft").Text = "0.5"
        Find(rep, "txtTop").Text = "1"
        Find(rep, "txtRight").Text = "0.25"
        Find(rep, "txtBottom").Text = "0.75"
        Click(rep, "btnSetImg")
        ' Each typed value is multiplied by 1440 (twips per inch): 0.5 gives 720, 1 gives 1440,
        ' 0.25 gives 360 and 0.75 gives 1080.
        Assert.That(ReportSource().PrintOptions.PageMargins.leftMargin, [Is].EqualTo(720))
        Assert.That(ReportSource().PrintOptions.PageMargins.topMargin, [Is].EqualTo(1440))
        ' Right and bottom each where they were typed.
        Assert.That(ReportSource().PrintOptions.PageMargins.rightMargin, [Is].EqualTo(360))
        Assert.That(ReportSource().PrintOptions.PageMargins.bottomMargin, [Is].EqualTo(1080))
        ' Set refills the report from the register form's query, so the one May certificate still
        ' shows.
        Assert.That(Rows("tblDakhlaRegistar").Rows.Count, [Is].EqualTo(1), "filled again with its rows")

        Click(rep, "btnSaveMarjinImg")
        ' The report object's ToString is the page name under which the margins are saved.
        Dim name As String = ReportSource().ToString
        Assert.That(EGramsevakPro.CheckFieldData("tblPrintMarjinSetting", "PRINT_LEFT", " where PRINT_PAGENAME='" & name & "'"), [Is].EqualTo("0.5"))

        ' Reset zeroes the live margin and the box, but reopening the panel later still offers
        ' 0.5, so the saved row stays.
        Click(rep, "btnResetImg")
        Assert.That(ReportSource().PrintOptions.PageMargins.leftMargin, [Is].EqualTo(0))
        Assert.That(Find(rep, "txtLeft").Text, [Is].EqualTo("0"))

        Click(rep, "btnExitSearchImg")
        Assert.That(Find(rep, "pnlSearch").Visible, [Is].False)
        ' Opened again, the panel offers the saved margins.
        Click(rep, "btnMargins")
        Assert.That(Find(rep, "txtLeft").Text, [Is].EqualTo("0.5"))

        ' Print: the print dialog (Mono's form of CommonDialog) answered OK, and the print ends.
        Dim ok As New Timer With {.Interval = 200}, answered As Integer = 0
        AddHandler ok.Tick, Sub()
                                ' ToList takes a snapshot first, because clicking OK closes the
                                ' dialog and changes OpenForms during the loop.
                                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "DialogForm").ToList
                                    CType(f.AcceptButton, Button).PerformClick()
                                    answered += 1
                                Next
                            End Sub
        ok.Start()
        Try
            Click(rep, "btnPrintImg")
        Finally
            ' The timer is disposed even when printing throws, so it cannot answer dialogs in
            ' later tests.
            ok.Dispose()
        End Try
        ' Exactly one answer proves that a single print dialog appeared.
        Assert.That(answered, [Is].EqualTo(1), "the print dialog was shown")

        Click(rep, "btnExit")
        ' btnExit must dispose frmReport and clear ReportFormIsOpen, so TearDown finds nothing to
        ' close.
        Assert.That(rep.IsDisposed)
        Assert.That(EGramsevakPro.ReportFormIsOpen, [Is].False)
        Click(frm, "btnExit")
    End Sub

End Class
