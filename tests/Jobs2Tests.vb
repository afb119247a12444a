Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' The reports, the birth and death certificates and the utility jobs, run as a user runs them:
''' the program started from frmSplash, each job opened from MDI's menu (the CERTIFICATES side menu
''' for certificates), its controls worked, and its result read: the rows in frmReport's viewer,
''' the totals on the form, the rows written, the file made. One test per job.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class Jobs2Tests
    ''' <summary>
    ''' Folder of the current test's fresh database, set again in each SetUp; Exec, Scalar and the
    ''' file checks build their paths from it, so every query and file read lands in that test's own
    ''' copy.
    ''' </summary>
    Shared dir As String

    ''' <summary>
    ''' Names written into tblGPSetting and the masters in SetUp and expected back in report texts
    ''' and the Excel heading; taluka and district share one value here.
    ''' </summary>
    Const Gram As String = "सावरगाव", Taluka As String = "अकोला", District As String = "अकोला"
    ''' <summary>
    ''' Villages(0) gets two Namuna 8 entries and Villages(1) one, so a print for one village gives
    ''' 2 rows and one for the whole panchayat 3; a cmbVillage index of 0 is expected to show
    ''' Villages(0).
    ''' </summary>
    Shared ReadOnly Villages As String() = {"सावरगाव", "पिंपरी"}

    ''' <summary>MDI › CERTIFICATES, then a click on the certificate's label in the side menu.</summary>
    Shared Function OpenCertificate(label As String, form As String) As Form
        ' ToolStripMenuItem6 is the CERTIFICATES item; it runs first so that frmCertificate is
        ' shown before its label is clicked.
        Menu("ToolStripMenuItem6")
        Click(DefaultForm("frmCertificate"), label)
        Dim frm As Form = DefaultForm(form)
        ' The form must be both visible and parented to MDI, so a certificate that opens as a free
        ' window fails here rather than in a later step.
        Assert.That(frm.Visible AndAlso frm.MdiParent Is DefaultForm("MDI"), form & " opens inside MDI")
        Return frm
    End Function

    ''' <summary>
    ''' Clicks the print control, checks the mode and that frmReport shows a report; gives the
    ''' viewer's data tables (table name to rows) and named texts, and the report's name.
    ''' </summary>
    Shared Function Viewer(frm As Control, button As String, mode As String, ByRef texts As Dictionary(Of String, String), ByRef title As String) As Dictionary(Of String, Integer)
        ' A Nothing form skips the click, for reports opened another way, such as the grid cell
        ' click in the quick view test; the mode and the viewer are still checked.
        If frm IsNot Nothing Then Click(frm, button)
        ' ReportMode is the shared field the clicked handler leaves set; checking it first shows
        ' which report the click chose before the viewer is read.
        Assert.That(EGramsevakPro.ReportMode, [Is].EqualTo(mode))
        Dim report As Form = DefaultForm("frmReport")
        Assert.That(report.Visible, mode & ": frmReport shows")
        Dim crv As Control = Find(report, "CrystalReportViewer1")
        ' ReportSource is read late-bound through CallByName, so the viewer's type is never named;
        ' the source's runtime type name becomes title, e.g. rptGoshwara.
        Dim source As Object = CallByName(crv, "ReportSource", CallType.Get)
        Assert.That(source, [Is].Not.Null, mode & ": the viewer has the report")
        title = source.GetType.Name
        ' The viewer's ListView holds the named texts: item text is the name and the second column
        ' its value, e.g. txtSun1 to 2024-2025. A repeated name would make ToDictionary throw.
        texts = crv.Controls.OfType(Of ListView).First.Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.Text, Function(i) i.SubItems(1).Text)
        ' Each tab is one data table: the first word of its caption is the table name and its
        ' first grid's Rows.Count the row count, e.g. tblApplicationNew to 2 for one village.
        Return crv.Controls.OfType(Of TabControl).First.TabPages.Cast(Of TabPage).ToDictionary(Function(p) p.Text.Split(" "c)(0), Function(p) p.Controls.OfType(Of DataGridView).First.Rows.Count)
    End Function

    ''' <summary>
    ''' For callers that check only row counts; the texts and title that Viewer fills are dropped.
    ''' </summary>
    Shared Function Shows(frm As Control, button As String, mode As String) As Dictionary(Of String, Integer)
        Dim texts As Dictionary(Of String, String) = Nothing, title As String = Nothing
        Return Viewer(frm, button, mode, texts, title)
    End Function

    ''' <summary>Runs a statement on the test's database; the program's connection is closed first.</summary>
    Shared Sub Exec(sql As String, Optional db As String = "AppData")
        ' The program's connection is closed before this one opens the same file.
        EGramsevakPro.DisconnectDatabase()
        ' The file keeps the .accdb name but is opened with the SQLite provider in WAL mode; db
        ' picks the file inside dir, AppData by default or dbImportData for the import test.
        Using con As New SqliteConnection("Data Source=" & Path.Combine(dir, db & ".accdb") & ";Journal Mode=WAL")
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                ' ExecuteNonQuery runs the whole text, so one call may carry several statements
                ' joined by semicolons, as the import test passes.
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The first value of a query on the test's database, as text ("" for none or NULL).</summary>
    Shared Function Scalar(sql As String, Optional db As String = "AppData") As String
        ' As in Exec, the program's connection is closed before the query opens the file.
        EGramsevakPro.DisconnectDatabase()
        Using con As New SqliteConnection("Data Source=" & Path.Combine(dir, db & ".accdb") & ";Journal Mode=WAL")
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                Dim v As Object = cmd.ExecuteScalar()
                ' ExecuteScalar gives Nothing when there is no row and DBNull for a NULL column;
                ' both become "", any other value its text, e.g. count(*) gives "3", so the
                ' asserts compare strings.
                Return If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A fresh database with the panchayat, its two villages and three Namuna 8 entries (the
    ''' columns Namuna 8's save writes that these jobs read), then the program from frmSplash; when
    ''' an earlier test started it, the session is set as the start sets it for this database.
    ''' </summary>
    <SetUp>
    Public Sub StartWithFreshDatabase()
        ' Each test gets a new database folder, so rows saved by one test never reach the next.
        dir = TestDatabase.Fresh()
        ' Only row ID 1 is set: the panchayat names and the two years that later appear as txtSun1
        ' and txtSun2 in the reports.
        Exec("update tblGPSetting set GP_Gram='" & Gram & "',GP_Taluka='" & Taluka & "',GP_District='" & District & "',GP_Sun1='2024-2025',GP_Sun2='2025-2026' where ID=1")
        Exec("insert into tblDistrictMaster(District_ID,District_Name) values (1,'" & District & "')")
        Exec("insert into tblTalukaMaster(Taluka_ID,Taluka_Name,Taluka_District) values (1,'" & Taluka & "','" & District & "')")
        Exec("insert into tblGram(Gram_ID,Gram_Name,Gram_Taluka,Gram_District) values (1,'" & Gram & "','" & Taluka & "','" & District & "')")
        For i = 0 To 1
            ' Village rows store names passed through EncodeString, while tblApplicationNew below
            ' keeps plain names; the Else branch's village query matches Village_Gram against
            ' varGram, which is also encoded.
            Exec("insert into tblVillageMaster(Village_ID,Village_Name,Village_Gram,Village_Taluka,Village_District) values (" & i + 1 & ",'" & EGramsevakPro.EncodeString(Villages(i)) & "','" & EGramsevakPro.EncodeString(Gram) & "','" & EGramsevakPro.EncodeString(Taluka) & "','" & EGramsevakPro.EncodeString(District) & "')")
            ' tblVillageEnglish numbers villages from 0, while Village_ID above starts at 1.
            Exec("insert into tblVillageEnglish(VillageNo,VillageName) values (" & i & ",'" & {"Savargaon", "Pimpri"}(i) & "')")
        Next
        Exec("update tblDakhlaGP set DakhlaGP='Savargaon',DakhlaTaluka='Akola',DakhlaDistrict='Akola'")
        ' Serials 1 and 2 go to Villages(0) and serial 1 again to Villages(1), so App_SrNo counts
        ' within a village. The gross taxes are picked for the sums asserted: 185 + 285 = 470 for
        ' the first village, with 405 for the other.
        Exec("insert into tblApplicationNew(App_SrNo,App_Sun1,App_Sun2,App_District,App_Taluka,App_Gram,App_Village,App_PropertyNo,App_Name,App_5,App_WifeName,App_BhogwatdarName,App_7,App_9,App_TotalArea,App_17_Total1,App_18_Total1,App_19_total1,App_20_total1,App_20_total1_1,App_SafaiKarEkun,App_21_total1,App_TotalGrossTax,App_PendingGharpatti,App_TotalGharpatti) values " &
            "(1,'2024-2025','2025-2026','" & District & "','" & Taluka & "','" & Gram & "','" & Villages(0) & "','101','रामराव पाटील','रामराव पाटील','सीता','स्वतः','घर','20 X 25','500',100,20,10,50,0,5,185,185,40,140)," &
            "(2,'2024-2025','2025-2026','" & District & "','" & Taluka & "','" & Gram & "','" & Villages(0) & "','102','शाम जाधव','शाम जाधव','राधा','स्वतः','घर','20 X 30','600',200,20,10,50,0,5,285,285,0,200)," &
            "(1,'2024-2025','2025-2026','" & District & "','" & Taluka & "','" & Gram & "','" & Villages(1) & "','201','हरी पवार','हरी पवार','गीता','स्वतः','घर','20 X 35','700',300,30,15,0,60,0,405,405,0,300)")
        Dim splash As Form = DefaultForm("frmSplash")
        ' MDI is visible only once the program has started: the first test of the run starts it
        ' through the splash, and later tests reuse the running program.
        If Not DefaultForm("MDI").Visible Then
            StartProgram()
        Else
            ' Later tests set what the splash would set for the new database: the labels and years
            ' on frmSplash, the encoded varGram, VarTaluka and VarDist, and cmbGao refilled for
            ' the encoded gram.
            Find(splash, "lblGram").Text = Gram
            Find(splash, "lblTaluka").Text = Taluka
            Find(splash, "lblDistrict").Text = District
            Find(splash, "txtSun1").Text = "2024-2025"
            Find(splash, "txtSun2").Text = "2025-2026"
            EGramsevakPro.varGram = EGramsevakPro.EncodeString(Gram)
            EGramsevakPro.VarTaluka = EGramsevakPro.EncodeString(Taluka)
            EGramsevakPro.VarDist = EGramsevakPro.EncodeString(District)
            EGramsevakPro.AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", Find(splash, "cmbGao"), "Village_Name", True)
            ' MDI's start-up on this database: its village list and the columns it adds.
            Dim mdi As Form = DefaultForm("MDI")
            ' MDI_Load is not public, so reflection finds the instance method and invokes it with
            ' MDI as sender and empty event args, as the Load event would.
            mdi.GetType.GetMethod("MDI_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mdi, {mdi, EventArgs.Empty})
        End If
    End Sub

    ''' <summary>Closes the windows the test opened in MDI; MDI stays (closing it ends the program).</summary>
    <TearDown>
    Public Sub CloseForms()
        ' OpenForms is copied to a list first because closing a form changes the collection while
        ' the loop walks it.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            ' Forms whose parent is not MDI are left open by this loop.
            If f.MdiParent Is DefaultForm("MDI") Then f.Close()
        Next
        ' The quick view panel shown by the REPORTS menu is hidden, so the next test finds it
        ' hidden, as the quick view test asserts at its start.
        DefaultForm("MDI").Controls.Find("pnlSearch", True)(0).Visible = False
        EGramsevakPro.DisconnectDatabase()
    End Sub

    <Test>
    Public Sub RegisterEightAShowsTheVillageOrTheWholePanchayat()
        ' The village list opens on the first village, so the first print is limited to that
        ' village's two entries.
        Dim frm As Form = OpenFromMenu("ARegisterToolStripMenuItem", "frm8ARegister")
        Assert.That(Find(frm, "cmbVillage").Text, [Is].EqualTo(Villages(0)))
        Dim texts As Dictionary(Of String, String) = Nothing, title As String = Nothing
        Dim tables = Viewer(frm, "btnReg1", "Summery Report", texts, title)
        Assert.That(title, [Is].EqualTo("rptSummeryReport"))
        Assert.That(tables("tblApplicationNew"), [Is].EqualTo(2), "the village's two entries")
        Assert.That(texts("txtSun1"), [Is].EqualTo("2024-2025"))
        ' frmReport is closed between prints so the next Viewer call checks a new showing rather
        ' than the old one.
        DefaultForm("frmReport").Close()
        ' cbAll widens the print to the panchayat, so the second register part holds all 3
        ' entries.
        CType(Find(frm, "cbAll"), CheckBox).Checked = True
        tables = Viewer(frm, "btnReg6_2", "Summery Report", texts, title)
        Assert.That(title, [Is].EqualTo("RptSummeryNewReg6Part2"))
        Assert.That(tables("tblApplicationNew"), [Is].EqualTo(3), "every entry of the panchayat")
        ' After a whole-panchayat print varGram must still be encoded: decoding it gives back
        ' Gram.
        Assert.That(EGramsevakPro.DecodeString(EGramsevakPro.varGram), [Is].EqualTo(Gram), "varGram is left encoded")
    End Sub

    <Test>
    Public Sub GoshwaraTotalsTheVillagesTaxAndPrintsTheAbstract()
        Dim frm As Form = OpenFromMenu("गषवरToolStripMenuItem", "frmRepGoshwara")
        ' btnShowImg fills dg1 from the first village only, so the 405 of the Villages(1) entry
        ' stays out of txtTotal.
        Click(frm, "btnShowImg")
        Assert.That(CType(Find(frm, "dg1"), DataGridView).Rows.Count, [Is].EqualTo(2))
        Assert.That(Find(frm, "txtTotal").Text, [Is].EqualTo("470"), "the total of the village's total tax (185 + 285)")
        Dim texts As Dictionary(Of String, String) = Nothing, title As String = Nothing
        ' The abstract prints the same two entries; txtSun2 carries the second year set in
        ' tblGPSetting.
        Dim tables = Viewer(frm, "btnPrakar1Img", "Goshwara", texts, title)
        Assert.That(title, [Is].EqualTo("rptGoshwara"))
        Assert.That(tables("tblApplicationNew"), [Is].EqualTo(2))
        Assert.That(texts("txtSun2"), [Is].EqualTo("2025-2026"))
        DefaultForm("frmReport").Close()
        ' The special abstract is another mode of the same form; only its report type is checked.
        Viewer(frm, "btnPrakar1VisheshImg", "GoshwaraVishesh", texts, title)
        Assert.That(title, [Is].EqualTo("rptGoshwaraVisheshPanikar"))
    End Sub

    <Test>
    Public Sub OutwardRegisterListsThePrintLogForThePeriod()
        ' Two print-log rows with only their IDs set; the April 2025 register is expected to show
        ' both as rows of tblJawakReg.
        Exec("insert into tblPrintLog(ID) values (1),(2)")
        Dim frm As Form = OpenFromMenu("ToolStripMenuItem", "frmoutwordRegister")
        CType(Find(frm, "dt1"), DateTimePicker).Value = New Date(2025, 4, 1)
        CType(Find(frm, "dt2"), DateTimePicker).Value = New Date(2025, 4, 30)
        Dim texts As Dictionary(Of String, String) = Nothing, title As String = Nothing
        Dim tables = Viewer(frm, "btnShowImg", "LogReport", texts, title)
        Assert.That(title, [Is].EqualTo("rptJawakReg"))
        Assert.That(tables("tblJawakReg"), [Is].EqualTo(2))
        ' txtFromDate holds the start date as CStr writes it in the running culture, so the
        ' expectation is built the same way rather than as a fixed string.
        Assert.That(texts("txtFromDate"), [Is].EqualTo(CStr(New Date(2025, 4, 1))))
    End Sub

    <Test, Timeout(60000)>
    Public Sub NamunaSevenRegisterListsAndTotalsTheReceiptsOfThePeriod()
        ' A Namuna 7 receipt, entered through ENTRY › नमुना ७ पावती.
        Dim pavti As Form = OpenFromMenu("mnuNamuna7Pavti", "FrmNamuna7Pavti")
        ' The receipt is typed for the first village and saved; its amount, 150, is the total the
        ' report later shows.
        CType(Find(pavti, "cmbVillage"), ComboBox).SelectedIndex = 0
        Find(pavti, "txtName").Text = "रामराव पाटील"
        Find(pavti, "cmbPaymentReason").Text = "बाजार कर"
        Find(pavti, "txtAmount").Text = "150"
        Click(pavti, "btnSaveGharImg")
        ' One row in tblN7Receipt confirms the save before the report is opened.
        Assert.That(Scalar("select count(*) from tblN7Receipt"), [Is].EqualTo("1"))
        pavti.Close()

        ' The message loop lays each form out inside MDI, as after a user's click; the timeout fails
        ' a layout that never settles.
        Dim frm As Form = OpenFromMenu("mnuNamuna7PavtiReport", "frmNamuna7Report")
        Application.DoEvents()
        ' The period runs from yesterday to today, so the receipt saved today falls inside it
        ' whatever day the test runs.
        CType(Find(frm, "dtFromDate"), DateTimePicker).Value = Date.Today.AddDays(-1)
        CType(Find(frm, "dtToDate"), DateTimePicker).Value = Date.Today
        Click(frm, "btnShowImg")
        Assert.That(CType(Find(frm, "dg1"), DataGridView).Rows.Count, [Is].EqualTo(1))
        ' txtTotal holds the label and the sum in one text, so the whole text is compared.
        Assert.That(Find(frm, "txtTotal").Text, [Is].EqualTo("एकूण प्राप्त रक्कम :150"))
        Dim tables = Shows(frm, "btnPrintGharImg", "FillNamuna7VasuliReport")
        ' Messages are pumped again after frmReport opens, so its layout is processed within the
        ' test's timeout.
        Application.DoEvents()
        Assert.That(tables("tblN7Receipt"), [Is].EqualTo(1))
    End Sub

    ''' <summary>Runs the Excel save dialog: types the file name into it and presses Save.</summary>
    Shared Function SaveAs(file As String) As Timer
        ' The save dialog is modal, so the click that opens it does not return until it closes; a
        ' WinForms Timer ticks on the same UI thread inside the dialog's message loop, every 200
        ' ms, and fills it in from there.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Mono's dialog is a form of CommonDialog (its owner field), its parts FileDialog's fields.
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "DialogForm").ToList
                                   Dim dlg As Object = GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic).GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                   ' The file name box gets the full path inside dir; if a private
                                   ' field is not found, GetField gives Nothing and the tick
                                   ' throws.
                                   CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), ComboBox).Text = file
                                   CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), Button).PerformClick()
                               Next
                           End Sub
        t.Start()
        ' The caller disposes the timer once the save returns, which stops the ticks.
        Return t
    End Function

    <Test, Timeout(60000)>
    Public Sub GaothanSchemeDataIsWrittenToAnExcelFile()
        Dim frm As Form = OpenFromMenu("ToolStripMenuItem13", "FrmNamuna8TaxRegister")
        Application.DoEvents()
        ' PictureBox1 loads the first village's entries into dg1: 2 rows.
        Click(frm, "PictureBox1")
        Dim grid = CType(Find(frm, "dg1"), DataGridView)
        Assert.That(grid.Rows.Count, [Is].EqualTo(2))
        Dim file As String = Path.Combine(dir, "Namuna8.xlsx")
        ' The timer starts before the click because the click blocks on the dialog; Finally
        ' disposes it even if the export fails.
        Dim t As Timer = SaveAs(file)
        Try
            Click(frm, "btnDeleteImg")
        Finally
            t.Dispose()
        End Try
        Assert.That(IO.File.Exists(file), "the workbook is saved")
        ' The workbook is read back with ClosedXML: row 7 holds the first entry and row 8 the
        ' second, property number in column C, area in E and name in F, and B3 carries the village
        ' and panchayat names.
        Using wb As New ClosedXML.Excel.XLWorkbook(file)
            Dim ws = wb.Worksheet("Namuna8Data")
            Assert.That(ws.Cell("C7").GetString, [Is].EqualTo("101"))
            Assert.That(ws.Cell("F8").GetString, [Is].EqualTo("शाम जाधव"))
            Assert.That(ws.Cell("E8").GetString, [Is].EqualTo("600"))
            Assert.That(ws.Cell("B3").GetString, Does.Contain(Villages(0)).And.Contain(Gram))
        End Using
    End Sub

    <Test>
    Public Sub QuickViewShowsNamunaNineAndTheBillOfAHolder()
        Dim mdi As Form = DefaultForm("MDI")
        Dim panel As Control = Find(mdi, "pnlSearch")
        ' The panel starts hidden, as CloseForms leaves it after each test.
        Assert.That(panel.Visible, [Is].False)
        Menu("REPORTSToolStripMenuItem")
        Assert.That(panel.Visible, "the REPORTS menu shows the quick view")
        ' First village and report kind index 1 make btnLoad print Namuna 9 for that village: 2
        ' rows.
        CType(Find(mdi, "cmbVillage"), ComboBox).SelectedIndex = 0
        Dim kind = CType(Find(mdi, "cmbNamunaType"), ComboBox)
        kind.SelectedIndex = 1
        Dim tables = Shows(mdi, "btnLoad", "Namuna9 D")
        Assert.That(tables("tblNamuna9"), [Is].EqualTo(2), "the village's Namuna 9")
        DefaultForm("frmReport").Close()

        ' Kind index 2 loads holders into dg1 instead of printing; all 3 entries of the panchayat
        ' appear and lblTotal counts them.
        kind.SelectedIndex = 2
        Click(mdi, "btnLoad")
        Dim dg1 = CType(Find(mdi, "dg1"), DataGridView)
        Assert.That(dg1.Rows.Count, [Is].EqualTo(3), "the panchayat's holders")
        Assert.That(Find(mdi, "lblTotal").Text, [Is].EqualTo("3"))
        ' OnCellContentClick is protected, so reflection invokes it to raise CellContentClick for
        ' column 0 of the second row, as a click on that cell would; the bill opens without a
        ' button, hence Viewer with no form.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dg1, {New DataGridViewCellEventArgs(0, 1)})
        Dim texts As Dictionary(Of String, String) = Nothing, title As String = Nothing
        tables = Viewer(Nothing, Nothing, "Namuna9k D", texts, title)
        Assert.That(tables("tblNamuna9"), [Is].EqualTo(1), "the picked holder's bill")
        ' The REPORTS menu toggles the panel: a second click hides it.
        Menu("REPORTSToolStripMenuItem")
        Assert.That(panel.Visible, [Is].False, "and hides it again")
    End Sub

    ''' <summary>New, type every field (and what fill sets), Save: the certificate is saved and its fee registered.</summary>
    Shared Sub NewAndSave(frm As Form, table As String, Optional fill As Action = Nothing)
        ' Counts are taken before the save, so the checks hold however many rows earlier saves in
        ' the same test left.
        Dim before As Integer = CInt(Scalar("select count(*) from " & table))
        Dim fees As Integer = CInt(Scalar("select count(*) from tblDakhlaRegister"))
        Click(frm, "btnNEw")
        ' Every text box in Panel1 but txtID gets the form and box names, e.g. "frmJanmachaDakhla
        ' txtChildName1", so a saved column can be traced to its box.
        For Each tb In Find(frm, "Panel1").Controls.OfType(Of TextBox).Where(Function(t) t.Name <> "txtID")
            tb.Text = frm.Name & " " & tb.Name
        Next
        ' fill runs after the loop, so it can overwrite boxes the loop filled or set controls that
        ' are not text boxes.
        If fill IsNot Nothing Then fill()
        Click(frm, "btnSave")
        Assert.That(Scalar("select count(*) from " & table), [Is].EqualTo(CStr(before + 1)), frm.Name & " saves a row")
        Assert.That(Scalar("select count(*) from tblDakhlaRegister"), [Is].EqualTo(CStr(fees + 1)), frm.Name & " logs its fee in the register")
        ' lstName is zero-based and the new entry is expected last, so its index equals the count
        ' before the save: 0 for the first save.
        Assert.That(CType(Find(frm, "lstName"), ListBox).SelectedIndex, [Is].EqualTo(before), frm.Name & " picks the new entry")
    End Sub

    <Test>
    Public Sub BirthCertificateIsSavedAndPrinted()
        Dim frm As Form = OpenCertificate("Label3", "frmJanmachaDakhla")
        NewAndSave(frm, "tblJanmDakhla")
        ' The child's name column holds the text the loop typed into txtChildName1; the fee
        ' recorded is 20.
        Assert.That(Scalar("select JanmChildNAme1 from tblJanmDakhla"), [Is].EqualTo("frmJanmachaDakhla txtChildName1"))
        Assert.That(Scalar("select RegFee from tblDakhlaRegister"), [Is].EqualTo("20"))
        Dim texts As Dictionary(Of String, String) = Nothing, title As String = Nothing
        Dim tables = Viewer(frm, "btnPrint", "Janm", texts, title)
        Assert.That(title, [Is].EqualTo("rptJanmDakhla"))
        Assert.That(tables("tblJanmDakhla"), [Is].EqualTo(1))
    End Sub

    ' In the culture tests/run.sh and the README's start give (en-IN), the death date is kept as given.
    <Test>
    Public Sub DeathCertificateIsSavedAndPrinted()
        Dim frm As Form = OpenCertificate("Label4", "frmMrutyuchaDakhla")
        ' The death form needs a birth date and both addresses besides the text boxes; the date is
        ' later read back from the report's grid.
        NewAndSave(frm, "tblMrutyuDakhla", Sub()
                                               CType(Find(frm, "dtBirthDate"), DateTimePicker).Value = New Date(2024, 3, 25)
                                               Find(frm, "txtBirthAddress1").Text = "मु. पो. सावरगाव"
                                               Find(frm, "txtPerAddress1").Text = "मु. पो. पिंपरी"
                                           End Sub)
        Dim texts As Dictionary(Of String, String) = Nothing, title As String = Nothing
        Dim tables = Viewer(frm, "btnPrint", "Mrutyu", texts, title)
        Assert.That(title, [Is].EqualTo("rptMrutyuDakhla"))
        Assert.That(tables("tblMrutyuDakhla"), [Is].EqualTo(1))
        ' The first tab's grid is read directly to reach the MrutyuDOd1 cell, which the row counts
        ' alone do not show.
        Dim grid = Find(DefaultForm("frmReport"), "CrystalReportViewer1").Controls.OfType(Of TabControl).First.TabPages(0).Controls.OfType(Of DataGridView).First
        Assert.That(CDate(grid.Rows(0).Cells("MrutyuDOd1").Value), [Is].EqualTo(New Date(2024, 3, 25)))

        ' The saved certificate picked again, changed and saved: the same row, and no second fee.
        Dim fees As String = Scalar("select count(*) from tblDakhlaRegister")
        Dim lstName = CType(Find(frm, "lstName"), ListBox)
        ' Setting -1 first makes the selection of 0 a change, so SelectedIndexChanged fires and
        ' loads the saved record even when index 0 was already selected.
        lstName.SelectedIndex = -1
        lstName.SelectedIndex = 0
        ' On this form txtChildName2 is saved to MrutyuNAme2.
        Find(frm, "txtChildName2").Text = "Ramrao Patil"
        Click(frm, "btnSave")
        Assert.That(Scalar("select MrutyuNAme2 from tblMrutyuDakhla"), [Is].EqualTo("Ramrao Patil"))
        Assert.That(Scalar("select count(*) from tblDakhlaRegister"), [Is].EqualTo(fees), "an edit logs no fee")

        ' New with the saved record shown, only the names typed: no addresses of the last person.
        Click(frm, "btnNEw")
        Find(frm, "txtChildName1").Text = "गोविंद माने"
        Find(frm, "txtChildName2").Text = "Govind Mane"
        Click(frm, "btnSave")
        ' The '/' separates the two address columns; since || with NULL gives NULL, and Scalar
        ' turns that into "", a result of "/" means both are empty strings.
        Assert.That(Scalar("select MrutyuDeathAddress1||'/'||MrutyuPerAddress1 from tblMrutyuDakhla where MrutyuNAme2='Govind Mane'"), [Is].EqualTo("/"), "birth / permanent address left blank")
    End Sub

    ' Its label is hidden in the side menu; a click runs its handler.
    <Test>
    Public Sub BirthRegisterListsTheBirthEntries()
        Dim frm As Form = OpenCertificate("Label3", "frmJanmachaDakhla")
        ' Two birth entries are saved so the register has 2 rows to list.
        NewAndSave(frm, "tblJanmDakhla")
        NewAndSave(frm, "tblJanmDakhla")
        Dim texts As Dictionary(Of String, String) = Nothing, title As String = Nothing
        ' The register is opened from frmCertificate, not from the birth form.
        Dim tables = Viewer(DefaultForm("frmCertificate"), "Label19", "JanmRegistar", texts, title)
        Assert.That(title, [Is].EqualTo("rptJanmRegister"))
        Assert.That(tables("tblJanmDakhla"), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub ImportMakesNamunaEightEntriesFromTheImportDatabase()
        ' Serials start at 1: Namuna 8's New proposes the village's count plus the starting number.
        Exec("update tblConstructionRate set Rate_ConstructionRate=2, Rate_Kimat=1000 where Rate_ID=1; update tblConfig set Setting_StartingNumber=1")
        ' These rows go into dbImportData, not AppData. Both are for Villages(1), which already
        ' holds serial 1, so the new entries get 2 and 3; the second has no length or width, only
        ' 150 square feet in total.
        Exec("insert into tblApplicationDataImport(NewID,PropNo,App_Name,App_Bhogvatdar,Village_WardNo,Malmatta_Prakar,Majla,Year,Lambi,Rundi,TotalSqrft,Shera) values " &
             "(1,'301','गणेश कदम','स्वतः','" & Villages(1) & "','dPps ?kj',0,'2015',10,20,200,'')," &
             "(2,'302','मोहन देशमुख','स्वतः','" & Villages(1) & "','dPps ?kj',0,'2016',0,0,150,'')", "dbImportData")
        Dim frm As Form = OpenFromMenu("IMPDATAFRMDBToolStripMenuItem", "FrmDataImportFromExcel")
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = 0
        ' Opening the import database counts its 2 rows and proposes transferring both.
        Click(frm, "btnOpenDB")
        Assert.That(Find(frm, "lblTotalRecords").Text, [Is].EqualTo("2"))
        Assert.That(Find(frm, "txtRecordToTrf").Text, [Is].EqualTo("2"))
        ' The transfer types each holder into FrmApplicationFormNew, which is why that form is
        ' visible afterwards.
        Click(frm, "btnTransferData")
        Assert.That(DefaultForm("FrmApplicationFormNew").Visible, "the entries are typed into Namuna 8")
        Assert.That(Scalar("select group_concat(App_SrNo) from tblApplicationNew where App_Village='" & Villages(1) & "'"), [Is].EqualTo("1,2,3"), "two entries made, numbered on in their own village (Namuna 8 shows the other)")
        Assert.That(Scalar("select App_PropertyNo from tblApplicationNew where App_Name='मोहन देशमुख'"), [Is].EqualTo("302"))
        Assert.That(Scalar("select count(*) from tblConstDetails where Const_AppName='गणेश कदम'"), [Is].EqualTo("1"), "the first holder's item")
        ' The second holder, with zero sides, gets one item recorded as 1 by 150 with year 2016.
        Assert.That(Scalar("select Const_Side1||'x'||Const_Side2||' '||Const_ConstYear from tblConstDetails where Const_AppName='मोहन देशमुख'"), [Is].EqualTo("1x150 2016"), "the form is new for each holder: only its own item")
        ' Each transferred row is marked EntryTransfered=1 in the import database.
        Assert.That(Scalar("select count(*) from tblApplicationDataImport where EntryTransfered=1", "dbImportData"), [Is].EqualTo("2"))
    End Sub

    <Test>
    Public Sub BurnCDCopiesTheDatabaseToTheBurnFolder()
        Dim burn As String = Path.Combine(dir, "burn")
        ' The burn folder comes from this variable; Finally clears it so later tests see it unset.
        Environment.SetEnvironmentVariable("EGRAMSEVAK_BURN_DIR", burn)
        Try
            Dim frm As Form = OpenFromMenu("BurnCDToolStripMenuItem", "frmburndata")
            Find(frm, "txtCDName").Text = "CD1"
            Click(frm, "BTNSTART")
        Finally
            Environment.SetEnvironmentVariable("EGRAMSEVAK_BURN_DIR", Nothing)
        End Try
        ' The copy is named abc.accdb and must match AppData.accdb byte for byte.
        Dim copy As String = Path.Combine(burn, "abc.accdb")
        Assert.That(IO.File.Exists(copy), "the database is copied")
        Assert.That(IO.File.ReadAllBytes(copy), [Is].EqualTo(IO.File.ReadAllBytes(Path.Combine(dir, "AppData.accdb"))))
    End Sub

    <Test>
    Public Sub UpdateDBBacksUpAndAddsWhatTheDatabaseLacks()
        ' Two tables are dropped so the update has something to add.
        Exec("drop table tblPrintMarjinSetting")
        Exec("drop table tblImages")
        Menu("UPDATEDBToolStripMenuItem")
        ' The backup comes before the question: even answered No, one file matching
        ' AppData_BeforeUpdate_*.accdb appears.
        Assert.That(Directory.GetFiles(Path.Combine(dir, "Backup"), "AppData_BeforeUpdate_*.accdb").Length, [Is].EqualTo(1), "a copy is taken first")
        Assert.That(Scalar("select count(*) from sqlite_master where name='tblPrintMarjinSetting'"), [Is].EqualTo("0"), "answered No, nothing is updated")
        ' The menu runs again under Jobs1Tests.AnswerYes; after that the dropped margin table must
        ' exist again.
        Jobs1Tests.AnswerYes(Sub() Menu("UPDATEDBToolStripMenuItem"))
        Assert.That(Scalar("select count(*) from sqlite_master where name='tblPrintMarjinSetting'"), [Is].EqualTo("1"))
        ' tblImages is dropped again so the separate add-table item's own work can be seen.
        Exec("drop table tblImages")
        Menu("ADDTBLToolStripMenuItem")
        Assert.That(Scalar("select count(*) from sqlite_master where name='tblImages'"), [Is].EqualTo("1"))
    End Sub

    <Test>
    Public Sub DBToolsAddTheMissingTables()
        Exec("drop table tblPrintMarjinSetting")
        Exec("drop table tblN7Receipt")
        Exec("drop table tblVasuliReceipt")
        ' The three menu items together must bring back all 3 dropped tables.
        Menu("AddMarjinTableToolStripMenuItem")
        Menu("mnuUpdateNamuna7PavtiTBL")
        Menu("UpdateN9VasuliTableToolStripMenuItem")
        Assert.That(Scalar("select count(*) from sqlite_master where name in ('tblPrintMarjinSetting','tblN7Receipt','tblVasuliReceipt')"), [Is].EqualTo("3"))
    End Sub

    <Test>
    Public Sub DBNullRepairSetsEmptyAmountsToZero()
        ' NULL goes into one Namuna 8 amount and one Namuna 9 pending amount; the two repair items
        ' must turn each into 0.
        Exec("update tblApplicationNew set App_18_Total1=NULL where App_PropertyNo='102'")
        Exec("insert into tblNamuna9YrWise(N9_VILLAGENAME,N9_FYR,N9_PENDINGGHAR) values ('" & Villages(0) & "','2024-2025',NULL)")
        Menu("N8DBNullErrorToolStripMenuItem")
        Menu("N9DBNullErrorToolStripMenuItem")
        Assert.That(Scalar("select App_18_Total1 from tblApplicationNew where App_PropertyNo='102'"), [Is].EqualTo("0"))
        Assert.That(Scalar("select N9_PENDINGGHAR from tblNamuna9YrWise"), [Is].EqualTo("0"))
    End Sub

    ' Hidden Set ID.
    <Test>
    Public Sub SetIDNumbersTheEntriesInOrder()
        Menu("SetIDToolStripMenuItem")
        ' idNew read in id order must come out as 335,336,337, one number per entry.
        Assert.That(Scalar("select group_concat(idNew) from (select idNew from tblApplicationNew order by id)"), [Is].EqualTo("335,336,337"))
    End Sub

    ' The exit picture; the closing is held back here so the tests go on.
    <Test>
    Public Sub ExitBacksUpTheDatabase()
        ' FormClosing is cancelled on every form open at this moment, so the exit's close leaves
        ' the program running; forms opened later get no handler.
        Dim stay As FormClosingEventHandler = Sub(s, e) e.Cancel = True
        Dim forms As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList
        For Each f In forms
            AddHandler f.FormClosing, stay
        Next
        Try
            Click(DefaultForm("MDI"), "PictureBox1")
        Finally
            ' The handlers are removed in Finally so later tests can close forms again.
            For Each f In forms
                RemoveHandler f.FormClosing, stay
            Next
        End Try
        ' Each test's folder is fresh, so exactly one AppData_ copy in Backup means the exit made
        ' it, and it must match the database byte for byte.
        Dim copies As String() = Directory.GetFiles(Path.Combine(dir, "Backup"), "AppData_*.accdb")
        Assert.That(copies.Length, [Is].EqualTo(1), "a dated copy of the database")
        Assert.That(IO.File.ReadAllBytes(copies(0)), [Is].EqualTo(IO.File.ReadAllBytes(Path.Combine(dir, "AppData.accdb"))))
    End Sub
End Class
