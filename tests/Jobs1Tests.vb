Imports System.Reflection

''' <summary>
''' The masters, the Namuna 8 bulk change, the Namuna 9 jobs and the receipts, run as a user runs
''' them: start from frmSplash, open the form from MDI's menu (or from the form that opens it),
''' enter the data, Save/Show/Print; the rows must be saved, the totals worked out, the report in
''' frmReport's viewer. One test per job.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class Jobs1Tests
    Const Gram As String = "सावरगाव", Taluka As String = "अकोला", District As String = "अकोला"
    Shared ReadOnly Villages As String() = {"सावरगाव", "पिंपरी"}

    Shared Sub LinkClick(f As Control, name As String)
        Dim link = CType(Find(f, name), LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>A click on a grid cell, as the user gives it.</summary>
    Shared Sub CellClick(grid As DataGridView, row As Integer, col As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    Shared Function Count(sql As String) As Integer
        Return EGramsevakPro.CheckTotalRecords(sql, "t")
    End Function

    Shared Function Value(table As String, field As String, where As String) As String
        Return EGramsevakPro.CheckFieldData(table, field, where)
    End Function

    ''' <summary>
    ''' Checks the mode and that frmReport shows a report; gives the viewer's data tables (tab
    ''' title to row count) and closes frmReport.
    ''' </summary>
    Shared Function ReportShows(mode As String) As Dictionary(Of String, Integer)
        Return ReportTables(mode).ToDictionary(Function(t) t.TableName, Function(t) t.Rows.Count)
    End Function

    ''' <summary>As ReportShows, with the viewer's data tables themselves.</summary>
    Shared Function ReportTables(mode As String) As List(Of DataTable)
        Assert.That(EGramsevakPro.ReportMode, [Is].EqualTo(mode))
        Dim report As Form = DefaultForm("frmReport")
        Try
            Assert.That(report.Visible, mode & ": frmReport shows")
            Dim viewer As Control = Find(report, "CrystalReportViewer1")
            Assert.That(CallByName(viewer, "ReportSource", CallType.Get), [Is].Not.Null, mode & ": the viewer has the report")
            Return viewer.Controls.OfType(Of TabControl).First.TabPages.Cast(Of TabPage).Select(Function(p) CType(p.Controls.OfType(Of DataGridView).First.DataSource, DataTable)).ToList
        Finally
            report.Close()
        End Try
    End Function

    ''' <summary>
    ''' Each test on a fresh database with the panchayat, its location masters, two villages and a
    ''' house rate, and the program started from frmSplash on the fixture's thread (once; later
    ''' tests close its forms and run MDI's start-up again on their database, as a restart would).
    ''' </summary>
    <SetUp>
    Public Sub StartProgram()
        CloseMessageBoxes()
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.IsMdiChild).ToList
            f.Close()
        Next
        Dim dir As String = TestDatabase.Fresh()
        TestDatabase.Exec(dir, "update tblGPSetting set GP_Gram='" & Gram & "',GP_Taluka='" & Taluka & "',GP_District='" & District & "',GP_Sun1='2024-2025',GP_Sun2='2027-2028'")
        TestDatabase.Exec(dir, "insert into tblDistrictMaster(District_ID,District_Name) values (1,'" & District & "')")
        TestDatabase.Exec(dir, "insert into tblTalukaMaster(Taluka_ID,Taluka_Name,Taluka_District) values (1,'" & Taluka & "','" & District & "')")
        TestDatabase.Exec(dir, "insert into tblGram(Gram_ID,Gram_Name,Gram_Taluka,Gram_District) values (1,'" & Gram & "','" & Taluka & "','" & District & "')")
        For i = 0 To Villages.Length - 1
            TestDatabase.Exec(dir, "insert into tblVillageMaster(Village_ID,Village_Name,Village_Gram,Village_Taluka,Village_District) values (" & i + 1 & ",'" & EGramsevakPro.EncodeString(Villages(i)) & "','" & EGramsevakPro.EncodeString(Gram) & "','" & EGramsevakPro.EncodeString(Taluka) & "','" & EGramsevakPro.EncodeString(District) & "')")
        Next
        ' A house rate, so Namuna 8's tax table has something to work out.
        TestDatabase.Exec(dir, "update tblConstructionRate set Rate_ConstructionRate=2, Rate_Kimat=1000 where Rate_ID=1")
        Dim mdi As Form = DefaultForm("MDI")
        Dim started As Boolean = mdi.Visible
        Dim splash As Form = DefaultForm("frmSplash")
        splash.Show()
        ' The splash form may already be loaded by an earlier test; it shows this database's panchayat.
        Find(splash, "lblGram").Text = Gram
        Find(splash, "lblTaluka").Text = Taluka
        Find(splash, "lblDistrict").Text = District
        Find(splash, "txtSun1").Text = "2024-2025"
        Find(splash, "txtSun2").Text = "2027-2028"
        ' The working year.
        Find(splash, "ComboBox1").Text = "2024-2025"
        CType(Find(splash, "btnStart"), Button).PerformClick()
        ' MDI's Load brings a database up to date (columns it adds itself); a program already
        ' running does it again for this fresh database, as a restart would.
        If started Then mdi.GetType.GetMethod("MDI_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mdi, {mdi, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' ENTRY › नमुना ८: New, the village, the holder, one construction row, the total area, Save
    ''' (as EventsTests enters one); gives the entry's id (checked saved unless refused is set).
    ''' </summary>
    Shared Function Namuna8Entry(name As String, village As Integer, Optional refused As Boolean = False) As Integer
        Dim frm As Form = DefaultForm("FrmApplicationFormNew")
        If Not frm.Visible Then frm = OpenFromMenu("APPLICATIONFORMNEWToolStripMenuItem", "FrmApplicationFormNew")
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = village
        Click(frm, "btnNewImg")
        Find(frm, "txtNAme").Text = name
        Dim kind = CType(Find(frm, "cmbConstructionType"), ComboBox)
        kind.SelectedIndex = 0
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kind, {EventArgs.Empty})
        Find(frm, "txtConstructionTypeSide1").Text = "10"
        Find(frm, "txtConstructionTypeSide2").Text = "20"
        Find(frm, "txtConYear").Text = "2015"
        Click(frm, "btnAddItemsImg")
        Find(frm, "txtTotalArea").Text = "200"
        Click(frm, "btnSaveImg")
        Dim id As Integer = CInt(Val(Value("tblApplicationNew", "max(id)", " where App_Name='" & name & "'")))
        If Not refused Then Assert.That(id, [Is].GreaterThan(0), name & ": Namuna 8 saves the entry")
        Return id
    End Function

    Shared Function N8(id As Integer, field As String) As Double
        Return Val(Value("tblApplicationNew", field, " where id=" & id))
    End Function

    ''' <summary>
    ''' A new database is the demo (GP id 101145): with nine entries stored, ENTRY › नमुना ८ saves
    ''' the tenth and refuses the eleventh with the demo message, and shuts New and Save.
    ''' </summary>
    <Test>
    Public Sub Namuna8DemoSavesTenEntriesOnly()
        Assert.That(Find(DefaultForm("frmSplash"), "lblGPID").Text, [Is].EqualTo("101145"))
        For i = 1 To 9
            TestDatabase.Exec("", "insert into tblApplicationNew(App_SrNo,App_Village,App_PropertyNo,App_Name) values (" & i & ",'" & Villages(1) & "','" & i & "','धारक " & i & "')")
        Next
        Namuna8Entry("रामराव पाटील", 0)
        Dim shown As String = AnswerYes(Sub() Namuna8Entry("सीता जाधव", 0, True))
        Assert.That(shown, Does.Contain("कृपया डेमो व्हर्जन मध्ये १० पेक्षां जास्त नोंदणी करणा येणार नाही"))
        Assert.That(Count("Select * from tblApplicationNew"), [Is].EqualTo(10), "the eleventh is not saved")
        Dim frm As Form = DefaultForm("FrmApplicationFormNew")
        Assert.That(Find(frm, "btnNewImg").Enabled Or Find(frm, "btnSaveImg").Enabled, [Is].False)
        Click(frm, "btnExitImg")
    End Sub

    ''' <summary>MASTER › दर चार्ट shows the stored rates and settings; Save writes the changes.</summary>
    <Test>
    Public Sub RateChartShowsAndSavesRatesAndSettings()
        Dim frm As Form = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        Assert.That(Find(frm, "txtPenoltiCharges").Text, [Is].EqualTo(Value("tblRate", "Rate_Penalty", " where id=1")), "Load shows the stored rates")
        Assert.That(CType(Find(frm, "dg1"), DataGridView).Rows.Count, [Is].GreaterThan(1), "Load lists the construction rates")
        Find(frm, "txtPenoltiCharges").Text = "5"
        Find(frm, "txtNoteceFees").Text = "25"
        Find(frm, "txtWarantFees").Text = "40"
        Find(frm, "txtNormalWater").Text = "300"
        Find(frm, "txtElect1").Text = "12"
        CType(Find(frm, "cbTip"), CheckBox).Checked = True
        Find(frm, "txtTip").Text = "टीप"
        ' A construction kind typed into the grid's empty last row: a new row of its binding source.
        Dim kind = CType(CType(CType(Find(frm, "dg1"), DataGridView).DataSource, BindingSource).AddNew(), DataRowView)
        kind("Rate_PropertyDescription") = "iR;kps ?kj" : kind("Rate_ConstructionRate") = 3 : kind("Rate_Kimat") = 800 : kind("Rate_Type") = 12 : kind("Rate_GhasaraRateCol") = 1
        kind.EndEdit()
        Click(frm, "btnSaveImg")
        Assert.That(Count("Select * from tblConstructionRate where Rate_ID=" & CType(Find(frm, "dg1"), DataGridView).Rows.Count + 1 & " and Rate_PropertyDescription='iR;kps ?kj' and Rate_ConstructionRate=3 and Rate_Kimat=800 and Rate_Type=12 and Rate_GhasaraRateCol=1"), [Is].EqualTo(1), "the new kind is stored, with the grid's row count + 1 as its Rate_ID")
        Assert.That(Val(Value("tblRate", "Rate_Penalty", " where id=1")), [Is].EqualTo(5))
        Assert.That(Val(Value("tblRate", "Rate_NoticeFees", " where id=1")), [Is].EqualTo(25))
        Assert.That(Val(Value("tblRate", "Rate_WarrantFees", " where id=1")), [Is].EqualTo(40))
        Assert.That(Val(Value("tblWaterTax", "Water_NormalTax", " where Water_ID=1")), [Is].EqualTo(300))
        Assert.That(Val(Value("tblElectricityAndHealthTax", "EH_1TO300_Elect", " where EH_ID=1")), [Is].EqualTo(12))
        Assert.That(Value("tblConfig", "Setting_Namuna8Tip", " where Setting_ID=1"), [Is].EqualTo("टीप"))
        Assert.That(EGramsevakPro.ISTip, [Is].True, "the settings take effect at once")
        Click(frm, "btnExitImg")
        ' Opened again, the chart shows what was saved.
        frm = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        Assert.That(Find(frm, "txtWarantFees").Text, [Is].EqualTo("40"))
        Assert.That(CType(Find(frm, "cbTip"), CheckBox).Checked, [Is].True)
        Assert.That(CType(Find(frm, "dg1"), DataGridView).Rows.Cast(Of DataGridViewRow).Count(Function(r) CStr(r.Cells(1).FormattedValue) = "iR;kps ?kj"), [Is].EqualTo(1))
        Click(frm, "btnExitImg")
        Dim n8 As Form = OpenFromMenu("APPLICATIONFORMNEWToolStripMenuItem", "FrmApplicationFormNew")
        Assert.That(CType(Find(n8, "cmbConstructionType"), ComboBox).Items.Contains("iR;kps ?kj"), "Namuna 8 offers the new kind")
        Click(n8, "btnExitImg")
    End Sub

    ''' <summary>
    ''' Namuna 8's Start Update: after the house rate is raised in the rate chart, the walk loads
    ''' each searched entry in turn, saves it worked out at the new rate, and stops at the end.
    ''' </summary>
    <Test>
    Public Sub Namuna8StartUpdateRecalculatesTheListedEntries()
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Dim b As Integer = Namuna8Entry("सीता जाधव", 0)
        Dim oldTax As Double = N8(a, "App_17_Total1")
        Click(DefaultForm("FrmApplicationFormNew"), "btnExitImg")
        Dim rm As Form = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        CType(Find(rm, "dg1"), DataGridView).Rows(0).Cells(2).Value = 4
        Click(rm, "btnSaveImg")
        Click(rm, "btnExitImg")
        ' An entry made at the new rate gives the taxes that the walk must store.
        Dim c As Integer = Namuna8Entry("गीता शिंदे", 0)
        Dim frm As Form = DefaultForm("FrmApplicationFormNew")
        Click(frm, "btnSearchImg")
        Assert.That(CType(Find(frm, "cmbList"), ListBox).Items.Count, [Is].EqualTo(3))
        Click(frm, "btnStartUpdateImg")
        Dim timer = CType(frm.GetType.GetProperty("Timer1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm), Timer)
        Dim until As Date = Now.AddSeconds(60)
        While timer.Enabled AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.That(timer.Enabled, [Is].False, "the walk ends")
        Assert.That(N8(c, "App_17_Total1"), [Is].GreaterThan(oldTax))
        For Each id In {a, b}
            Assert.That(N8(id, "App_17_Total1"), [Is].EqualTo(N8(c, "App_17_Total1")), "the house tax at the new rate")
            Assert.That(N8(id, "App_TotalGrossTax"), [Is].EqualTo(N8(c, "App_TotalGrossTax")), "the gross at the new rate")
        Next
        Click(frm, "btnExitImg")
    End Sub

    ''' <summary>The scheme tab of the rate chart: New proposes the next number, Save stores the scheme, it is listed; a listed one saved again is changed.</summary>
    <Test>
    Public Sub SchemeMasterSavesANewScheme()
        Dim frm As Form = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        Dim before As Integer = Count("Select * from tblSchemeMaster")
        Click(frm, "btnNewScheme")
        Assert.That(Find(frm, "cmbSchemeID").Text, [Is].EqualTo(CStr(before + 1)))
        Find(frm, "cmbScheme").Text = "अभय योजना"
        Find(frm, "TxtSchemeDescription").Text = "थकबाकीवर सूट"
        ' A discount typed in words is refused, and nothing is saved.
        Find(frm, "TxtSchemeDiscount").Text = "दहा"
        Click(frm, "btnSaveScheme")
        Assert.That(Count("Select * from tblSchemeMaster"), [Is].EqualTo(before))
        Assert.That(frm.Cursor, [Is].EqualTo(Cursors.Arrow))
        Find(frm, "TxtSchemeDiscount").Text = "10"
        Click(frm, "btnSaveScheme")
        Assert.That(Count("Select * from tblSchemeMaster"), [Is].EqualTo(before + 1))
        Assert.That(Val(Value("tblSchemeMaster", "SCHEME_DISCOUNT", " where SCHEME_NAME='अभय योजना'")), [Is].EqualTo(10))
        Click(frm, "btnExitImg")
        frm = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        Dim cmbScheme = CType(Find(frm, "cmbScheme"), ComboBox)
        cmbScheme.SelectedIndex = cmbScheme.Items.IndexOf("अभय योजना")
        Assert.That(Find(frm, "TxtSchemeDiscount").Text, [Is].EqualTo("10"), "a listed scheme shows its details")
        ' A listed scheme's discount changed and saved again updates its row.
        Find(frm, "TxtSchemeDiscount").Text = "20"
        Click(frm, "btnSaveScheme")
        Assert.That(frm.Cursor, [Is].EqualTo(Cursors.Arrow))
        Click(frm, "btnExitImg")
        frm = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        cmbScheme = CType(Find(frm, "cmbScheme"), ComboBox)
        cmbScheme.SelectedIndex = cmbScheme.Items.IndexOf("अभय योजना")
        Assert.That(Find(frm, "TxtSchemeDiscount").Text, [Is].EqualTo("20"))
        Assert.That(Count("Select * from tblSchemeMaster"), [Is].EqualTo(before + 1))
        Click(frm, "btnExitImg")
    End Sub

    ''' <summary>
    ''' MASTER › नमुना ८ मधील नावे घेणे: Show lists the village's entries, Set numbers the holders
    ''' (one number for one name), Save writes the numbers to Namuna 8 and the holder master.
    ''' </summary>
    <Test>
    Public Sub HolderNumbersFromNamuna8Names()
        Dim a1 As Integer = Namuna8Entry("रामराव पाटील", 0)
        Dim b As Integer = Namuna8Entry("सीता जाधव", 0)
        Dim a2 As Integer = Namuna8Entry("रामराव पाटील", 0)
        Namuna8Entry("हरी पवार", 1)
        Dim frm As Form = OpenFromMenu("मलमततधरकToolStripMenuItem", "FrmMalakMaster")
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = 0
        Click(frm, "btnShowImg")
        Assert.That(CType(Find(frm, "dg"), DataGridView).Rows.Count, [Is].EqualTo(3), "the village's three entries")
        Click(frm, "btnSetImg")
        Click(frm, "btnSaveImg")
        Assert.That(Value("tblApplicationNew", "App_MalakID", " where id=" & a1), [Is].EqualTo("1"))
        Assert.That(Value("tblApplicationNew", "App_MalakID", " where id=" & a2), [Is].EqualTo("1"), "one holder, one number")
        Assert.That(Value("tblApplicationNew", "App_MalakID", " where id=" & b), [Is].EqualTo("2"))
        Assert.That(Value("tblMalakMaster", "Malak_Name", " where Malak_ID=2"), [Is].EqualTo("सीता जाधव"))
        Click(frm, "btnCloseImg")
        ' The second village's holders after: its numbers start at 1 too, and get their own master rows.
        frm = OpenFromMenu("मलमततधरकToolStripMenuItem", "FrmMalakMaster")
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = 1
        Click(frm, "btnShowImg")
        Click(frm, "btnSetImg")
        Click(frm, "btnSaveImg")
        Assert.That(Count("Select * from tblMalakMaster where Malak_ID=1 and Malak_Name='हरी पवार'"), [Is].EqualTo(1), "the second village's holder 1 is in the master")
        Click(frm, "btnCloseImg")
    End Sub

    ''' <summary>
    ''' Utility › Add Village opens frmAddVillages only for the hour's code, which stays in force
    ''' (no code is worked out here): the form is opened as the menu opens it behind the code. The
    ''' name typed is added to the panchayat's villages and offered wherever a village is chosen.
    ''' </summary>
    <Test>
    Public Sub AddVillageAddsItToThePanchayat()
        Dim frm As Form = DefaultForm("frmAddVillages")
        frm.MdiParent = DefaultForm("MDI")
        frm.Show()
        Dim lst = CType(Find(frm, "lstVillage"), ListBox)
        Assert.That(lst.Items.Cast(Of Object).Select(Function(x) x.ToString), [Is].EqualTo(Villages), "Load lists the villages")
        Find(frm, "txtVillage").Text = "वडगाव"
        Click(frm, "btnShowImg")
        Assert.That(lst.Items.Count, [Is].EqualTo(3))
        Assert.That(Count("Select * from tblVillageMaster where Village_Name='" & EGramsevakPro.EncodeString("वडगाव") & "' and Village_Gram='" & EGramsevakPro.EncodeString(Gram) & "'"), [Is].EqualTo(1))
        Assert.That(Value("tblVillageMaster", "Village_ID", " where Village_Name='" & EGramsevakPro.EncodeString("वडगाव") & "'"), [Is].EqualTo("3"), "the next village number, after the two villages")
        frm.Close()
        Dim n8 As Form = OpenFromMenu("APPLICATIONFORMNEWToolStripMenuItem", "FrmApplicationFormNew")
        Assert.That(CType(Find(n8, "cmbVillage"), ComboBox).Items.Cast(Of Object).Select(Function(x) x.ToString), Does.Contain("वडगाव"), "Namuna 8 offers the new village")
        Click(n8, "btnExitImg")
    End Sub

    ''' <summary>
    ''' ENTRY › नमुना ८ एकत्रित बदल करा: Show lists the village's entries; for the ticked entry
    ''' the chosen water tax is set and light and health tax taken off, and its total is worked out
    ''' again; the other entry is left as it was.
    ''' </summary>
    <Test>
    Public Sub BulkChangeSetsTheTickedEntriesTaxes()
        SetRates(0, 0, 0)
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Dim b As Integer = Namuna8Entry("सीता जाधव", 0)
        Dim ghar As Double = N8(a, "App_17_Total1"), grossB As Double = N8(b, "App_TotalGrossTax")
        Assert.That(N8(a, "App_18_Total1"), [Is].GreaterThan(0), "Namuna 8 worked out a light tax")
        Dim frm As Form = OpenFromMenu("ModifyBulkNamua9ToolStripMenuItem", "frmModifyNamuna8")
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = 0
        Click(frm, "btnShowData")
        Dim dg1 = CType(Find(frm, "dg1"), DataGridView)
        Assert.That(dg1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(2))
        dg1.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("id").Value) = a).Cells("chk").Value = True
        CType(Find(frm, "cbWater1"), CheckBox).Checked = True
        CType(Find(frm, "cmbWaterConnection"), ComboBox).SelectedIndex = 1
        Dim rate As Double = Val(Value("tblWaterTax", "Water_SpecialTax", " where Water_ID=1"))
        Assert.That(Val(Find(frm, "lblPanikar1").Text), [Is].EqualTo(rate), "the chosen water tax's rate")
        CType(Find(frm, "cbDiwakarEnable"), CheckBox).Checked = True
        CType(Find(frm, "cbDiwakar"), CheckBox).Checked = True
        Click(frm, "btnSave")
        Assert.That(Value("tblApplicationNew", "App_WaterConnection", " where id=" & a), [Is].EqualTo("घरघुती नळ"))
        Assert.That(N8(a, "App_20_total1"), [Is].EqualTo(rate))
        Assert.That(N8(a, "App_18_Total1"), [Is].EqualTo(0))
        Assert.That(N8(a, "App_19_total1"), [Is].EqualTo(0))
        Dim gross As Double = ghar + rate + N8(a, "App_20_total1_1") + N8(a, "App_LatrinKarEkun") + N8(a, "App_SafaiKarEkun")
        Assert.That(N8(a, "App_TotalGrossTax"), [Is].EqualTo(gross), "the total is worked out again")
        Assert.That(N8(a, "App_21_Total1"), [Is].EqualTo(gross))
        Assert.That(N8(b, "App_TotalGrossTax"), [Is].EqualTo(grossB), "an entry not ticked keeps its taxes")
        Click(frm, "btnClose")
    End Sub

    ''' <summary>
    ''' ENTRY › नमुना ८, a saved entry picked, the print panel opened: the 2023 extract of the
    ''' village with a QR code of each row's values, the transfer form of the entry with its
    ''' construction rows, the Parola extract of the village.
    ''' </summary>
    <Test>
    Public Sub Namuna8PrintsShowTheirReports()
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Namuna8Entry("सीता जाधव", 0)
        Dim frm As Form = DefaultForm("FrmApplicationFormNew")
        Click(frm, "btnSearchImg")
        CType(Find(frm, "cmbList"), ListBox).SelectedIndex = 0
        Click(frm, "btnShowPrintPanel")
        Assert.That(Find(frm, "pnlPrintSetting").Visible)
        Dim shows = Function(button As String, mode As String, rpt As String) As DataTable
                        Click(frm, button)
                        Assert.That(CallByName(Find(DefaultForm("frmReport"), "CrystalReportViewer1"), "ReportSource", CallType.Get).GetType.Name, [Is].EqualTo(rpt))
                        Return ReportTables(mode).Single
                    End Function
        Dim t As DataTable = shows("btnPrintRangeImg", "Summery New 2023", "RptSummeryNew2023")
        Assert.That(t.Rows.Count, [Is].EqualTo(2), "the village's entries")
        For Each r As DataRow In t.Rows
            Dim text As String = String.Join(vbCrLf, {r("id"), r("App_SrNo"), r("App_Name"), r("App_PropertyNo"), r("App_21"), CStr(CDbl(r("App_9_Total")) / 10.76391041670972), r("App_12_total2"), r("App_10_total1")})
            Assert.That(r("App_QRCode"), [Is].EqualTo(CallByName(DefaultForm("frmReport"), "GenerateQRCode", CallType.Method, text)), "the row's QR code")
        Next
        ' An entry without its area (an older row) still prints, its QR code with the area empty.
        EGramsevakPro.ModifyData("update tblApplicationNew set App_9_Total=Null where id=" & a)
        Assert.That(shows("btnPrintRangeImg", "Summery New 2023", "RptSummeryNew2023").Rows.Count, [Is].EqualTo(2))
        t = shows("btnPrintFormImg", "Ferkar", "RptFerakarni")
        Assert.That(t.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("id"))), [Is].EqualTo({a}), "the entry")
        Assert.That(t.Rows(0)("App_FerBandhkamPrakar").ToString, Does.StartWith(CType(Find(frm, "lstConstructionType1"), ListBox).Items(0)))
        Assert.That(shows("btnPrintRangeImgVisheshPani", "Summery New Parola", "RptSummeryNewVisheshPani").Rows.Count, [Is].EqualTo(2))
    End Sub

    ''' <summary>
    ''' MASTER › दर चार्ट: the penalty (percent), notice and warrant fees, the light and health tax
    ''' of the smallest band, Save.
    ''' </summary>
    Shared Sub SetRates(penalty As Integer, notice As Integer, warrant As Integer, Optional light As Integer = 15, Optional health As Integer = 10)
        Dim frm As Form = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        Find(frm, "txtPenoltiCharges").Text = penalty
        Find(frm, "txtNoteceFees").Text = notice
        Find(frm, "txtWarantFees").Text = warrant
        Find(frm, "txtElect1").Text = light
        Find(frm, "txtHealth1").Text = health
        Click(frm, "btnSaveImg")
        Click(frm, "btnExitImg")
    End Sub

    ''' <summary>
    ''' ENTRY › नमुना ९, Add new year: the village, the year, from Namuna 8's current taxes (or the
    ''' data source item given), Make and save; then the year is shown in the register.
    ''' </summary>
    Shared Function Namuna9Year(year As String, Optional source As Integer = 1) As Form
        Dim frm As Form = DefaultForm("frmNamuna9")
        If Not frm.Visible Then frm = OpenFromMenu("Namuna9ToolStripMenuItem", "frmNamuna9")
        Click(frm, "btnAddNewNamuna9")
        CType(Find(frm, "cmbN9Gao"), ComboBox).SelectedIndex = 0
        Dim cmbSalAdd = CType(Find(frm, "cmbSalAdd"), ComboBox)
        cmbSalAdd.SelectedIndex = cmbSalAdd.Items.IndexOf(year)
        CType(Find(frm, "cmbDataSource"), ComboBox).SelectedIndex = source
        Click(frm, "btnMakeAndSaveN9")
        Click(frm, "btnHidePnlNamuna9")
        ShowYear(frm, year)
        Return frm
    End Function

    Shared Sub ShowYear(frm As Form, year As String)
        Dim cmbSal = CType(Find(frm, "cmbSal"), ComboBox)
        cmbSal.SelectedIndex = cmbSal.Items.IndexOf(year)
        Click(frm, "btnShowImg")
    End Sub

    Shared Function N9(n8id As Integer, year As String, field As String) As Double
        Return Val(Value("tblNamuna9YrWise", field, " where N9_N8ID=" & n8id & " and N9_FYR='" & year & "'"))
    End Function

    ''' <summary>
    ''' Namuna 9's penalty on the pending house tax, notice and warrant fees for the year, and
    ''' the year's dues carried forward as the next year's arrears.
    ''' </summary>
    <Test>
    Public Sub Namuna9PenaltyFeesAndCarryForward()
        SetRates(5, 25, 40)
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Dim b As Integer = Namuna8Entry("सीता जाधव", 0)
        Dim frm As Form = Namuna9Year("2024-2025")
        Dim dg1 = CType(Find(frm, "dg1"), DataGridView)
        Assert.That(dg1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(2))
        ' The pending house tax of the first holder, saved; the second's pending water tax left empty.
        dg1.Rows(0).Cells(9).Value = 1000
        dg1.Rows(1).Cells("N9_PENDINGWater").Value = DBNull.Value
        dg1.CurrentCell = dg1.Rows(1).Cells(9)
        Click(frm, "btnUpdateImg")
        Assert.That(N9(a, "2024-2025", "N9_PENDINGGHAR"), [Is].EqualTo(1000))

        CType(Find(frm, "cbDand"), CheckBox).Checked = True
        Assert.That(CDbl(dg1.Rows(0).Cells(10).Value), [Is].EqualTo(50), "5% of the pending house tax")
        CType(Find(frm, "cbNoticeFees"), CheckBox).Checked = True
        CType(Find(frm, "cbWarantFees"), CheckBox).Checked = True
        Click(frm, "btnUpdateImg")
        Assert.That(N9(a, "2024-2025", "N9_DANDGHAR"), [Is].EqualTo(50))
        Assert.That(N9(b, "2024-2025", "N9_NoticeFee"), [Is].EqualTo(25))
        Assert.That(N9(b, "2024-2025", "N9_WarantFee"), [Is].EqualTo(40))
        Dim total As Double = N9(a, "2024-2025", "N9_TOTALGHAR")
        Assert.That(total, [Is].EqualTo(1000 + 50 + N8(a, "App_17_Total1")), "the year's house total: pending, penalty, current")

        ' Next year, its arrears from this year's totals.
        Namuna9Year("2025-2026")
        Click(frm, "btnAddNewNamuna9")
        CType(Find(frm, "cmbN9Gao"), ComboBox).SelectedIndex = 0
        Dim cmbFromSal = CType(Find(frm, "cmbFromSal"), ComboBox), cmbToSal = CType(Find(frm, "cmbToSal"), ComboBox)
        cmbFromSal.SelectedIndex = cmbFromSal.Items.IndexOf("2024-2025")
        cmbToSal.SelectedIndex = cmbToSal.Items.IndexOf("2025-2026")
        CType(Find(frm, "cbMagilEkun"), RadioButton).Checked = True
        Assert.That(Sub() Click(frm, "PictureBox7"), Throws.Nothing, "an empty amount does not stop the transfer")
        Assert.That(N9(b, "2025-2026", "N9_PENDINGWater"), [Is].EqualTo(0), "an empty amount is carried as 0")
        Assert.That(N9(a, "2025-2026", "N9_PENDINGGHAR"), [Is].EqualTo(total))
        Assert.That(N9(b, "2025-2026", "N9_PENDINGDIWA"), [Is].EqualTo(N9(b, "2024-2025", "N9_TOTALDIWA")))
        Assert.That(N9(a, "2025-2026", "N9_CHALUGHAR"), [Is].EqualTo(N8(a, "App_17_Total1")), "the year's own tax stays")

        ' A year whose fee columns are all empty (Null) still shows.
        TestDatabase.Exec(Nothing, "update tblNamuna9YrWise set N9_WarantFee=Null,N9_NoticeFee=Null,N9_DANDGHAR=Null where N9_FYR='2025-2026'")
        Assert.That(Sub() ShowYear(frm, "2025-2026"), Throws.Nothing)
    End Sub

    ''' <summary>
    ''' A scheme of the scheme master applied in Namuna 9 (सूट लावा): the discount is the
    ''' scheme's percent of the year's current taxes of the ticked holders; सूट काढा takes it off.
    ''' </summary>
    <Test>
    Public Sub Namuna9SchemeDiscountAppliedAndRemoved()
        Dim rm As Form = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        Click(rm, "btnNewScheme")
        Find(rm, "cmbScheme").Text = "अभय योजना"
        Find(rm, "TxtSchemeDiscount").Text = "10"
        Click(rm, "btnSaveScheme")
        Click(rm, "btnExitImg")
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Dim b As Integer = Namuna8Entry("सीता जाधव", 0)
        Dim frm As Form = Namuna9Year("2024-2025")

        LinkClick(frm, "lblSutLava")
        Assert.That(Find(frm, "pnlApplyScheme").Visible)
        Dim cmbScheme = CType(Find(frm, "cmbScheme"), ComboBox)
        cmbScheme.SelectedIndex = cmbScheme.Items.IndexOf("अभय योजना")
        Assert.That(Find(frm, "txtDiscount").Text, [Is].EqualTo("10"))
        Click(frm, "btnSearchScheme")
        Click(frm, "btnApplyScheme")
        For Each id In {a, b}
            Dim chalu As Double = N9(id, "2024-2025", "N9_CHALUGHAR") + N9(id, "2024-2025", "N9_CHALUDIWA") + N9(id, "2024-2025", "N9_CHALUHELTH") + N9(id, "2024-2025", "N9_CHALUWater") + N9(id, "2024-2025", "N9_CHALUSafail") + N9(id, "2024-2025", "N9_CHALUToilet")
            Assert.That(chalu, [Is].GreaterThan(0))
            Assert.That(N9(id, "2024-2025", "N9_Sut"), [Is].EqualTo(Math.Round(chalu * 0.1, MidpointRounding.AwayFromZero)), "10% of the year's current taxes, in whole rupees")
        Next
        Click(frm, "btnHideSutPanel")
        Dim dg1 = CType(Find(frm, "dg1"), DataGridView)
        Dim r As DataGridViewRow = dg1.Rows(0)
        Dim dues As Double = {12, 15, 18, 21, 24, 27, 30, 31, 32}.Sum(Function(c) CDbl(r.Cells(c).Value))
        Assert.That(CDbl(r.Cells(34).Value), [Is].EqualTo(dues - N9(a, "2024-2025", "N9_Sut")).Within(0.01), "the register's total less the discount")

        LinkClick(frm, "lblRemoveSut")
        Assert.That(N9(a, "2024-2025", "N9_Sut"), [Is].EqualTo(0))
        Assert.That(N9(b, "2024-2025", "N9_Sut"), [Is].EqualTo(0))
    End Sub

    ''' <summary>
    ''' Namuna 9's column setting (Show/Hide Column): a column unticked and saved stays hidden
    ''' when the register is shown again; the print setting panel opens.
    ''' </summary>
    <Test>
    Public Sub Namuna9ColumnAndPrintSettings()
        Namuna8Entry("रामराव पाटील", 0)
        Dim frm As Form = Namuna9Year("2024-2025")
        Dim dg1 = CType(Find(frm, "dg1"), DataGridView)
        Assert.That(dg1.Columns("N9_DANDGHAR").Visible)
        Click(frm, "LblShowHide")
        Assert.That(Find(frm, "pnlNamuna9ColumnSetting").Visible)
        Dim dgColumnSetting = CType(Find(frm, "dgColumnSetting"), DataGridView)
        Dim row As DataGridViewRow = dgColumnSetting.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("COL_NAME").Value) = "N9_DANDGHAR")
        row.Cells("COL_VISIBLE").Value = False
        dgColumnSetting.CurrentCell = dgColumnSetting.Rows(If(row.Index = 0, 1, 0)).Cells("Col_Heading")
        Click(frm, "btnSaveColumnSetting")
        Assert.That(Value("tblN9ColumnSetting", "COL_VISIBLE", " where COL_NAME='N9_DANDGHAR'"), [Is].EqualTo("False"))
        Click(frm, "btnCloseColumnSetting")
        Click(frm, "btnShowImg")
        Assert.That(dg1.Columns("N9_DANDGHAR").Visible, [Is].False, "the column stays hidden")
        Assert.That(dg1.Columns("N9_CHALUGHAR").Visible)

        Click(frm, "btnOpenPrintSettingImg")
        Assert.That(Find(frm, "pnlPrintSetting").Visible)
        Click(frm, "btnPnlPrintHide")
        Assert.That(Find(frm, "pnlPrintSetting").Visible, [Is].False)
    End Sub

    ''' <summary>
    ''' Namuna 9's register prints from the print panel: the register (general and water tax)
    ''' with the village's entries for the year (made from the old Namuna 9 item), and its second
    ''' pages.
    ''' </summary>
    <Test>
    Public Sub Namuna9RegisterPrints()
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Namuna8Entry("सीता जाधव", 0)
        Namuna8Entry("हरी पवार", 1)
        Dim frm As Form = Namuna9Year("2024-2025", 0)
        Assert.That(Count("Select * from tblNamuna9YrWise where N9_FYR='2024-2025'"), [Is].EqualTo(2), "a row for each entry of the village")
        Click(frm, "btnOpenPrintSettingImg")
        Click(frm, "btnPrint9Gen")
        Assert.That(ReportShows("Namuna9Gen2020")("tblNamuna9New"), [Is].EqualTo(2), "the village's two entries")
        Click(frm, "btnPrint9Pani")
        Assert.That(ReportShows("Namuna9W2020")("tblNamuna9New"), [Is].EqualTo(2))
        Click(frm, "btnPrint9AllParola")
        Assert.That(ReportShows("Namuna92020Parola")("tblNamuna9New"), [Is].EqualTo(2))
        Click(frm, "btnPrintAllPG2Big")
        Dim page2 As DataTable = ReportTables("Namuna9p2Big").First(Function(t) t.TableName = "tblMagniLekh")
        Assert.That(page2.Rows.Count, [Is].EqualTo(2), "page 2 lists the same entries")
        Assert.That(page2.Rows(0)("App_20_Total1"), [Is].Not.EqualTo(DBNull.Value), "page 2 has the water tax")
        Assert.That(CDbl(page2.Rows(0)("App_20_Total1")), [Is].EqualTo(N8(a, "App_20_total1")))
        For Each b In {({"btn9AllPG", "Namuna9p2", "rptNamuna9Page2"}), ({"PictureBox4", "Namuna9Genp2", "rptNamunaGen9Page2"}), ({"PictureBox25", "Namuna9Genp2", "rptNamunaGen9Page2"}), ({"PictureBox6", "Namuna9Panip2", "rptNamuna9PaniP2_Original"})}
            Click(frm, b(0))
            Dim shown As Object = CallByName(Find(DefaultForm("frmReport"), "CrystalReportViewer1"), "ReportSource", CallType.Get)
            Assert.That(ReportShows(b(1))("tblMagniLekh"), [Is].EqualTo(2), b(0) & ": the village's entries")
            Assert.That(TypeName(shown), [Is].EqualTo(b(2)))
        Next
        ' Sorted by name, only the holders of the first water kind (सामान्य पाणीकर): none, both have a household tap.
        CType(Find(frm, "cbSortByName"), CheckBox).Checked = True
        CType(Find(frm, "cmbWC"), ComboBox).SelectedIndex = 0
        Click(frm, "btnPrint9Gen")
        Assert.That(ReportShows("Namuna9Gen2020"), Does.Not.ContainKey("tblNamuna9New"), "the water connection chosen is kept")
    End Sub

    ''' <summary>
    ''' The demand bill (9-K) of the holder picked in the register, or of all with पूर्ण
    ''' प्रिंट; the demand notice (मागणी लेख) of all.
    ''' </summary>
    <Test>
    Public Sub Namuna9DemandBillAndNotice()
        Namuna8Entry("रामराव पाटील", 0)
        Dim b As Integer = Namuna8Entry("सीता जाधव", 0)
        Dim frm As Form = Namuna9Year("2024-2025")
        Dim dg1 = CType(Find(frm, "dg1"), DataGridView)
        CellClick(dg1, 1, 3)
        Click(frm, "btnOpenPrintSettingImg")
        CType(Find(frm, "cbSelAll"), CheckBox).Checked = False
        Click(frm, "btnPrint9KImg")
        Assert.That(ReportShows("Namuna9k2020")("tblNamuna9New"), [Is].EqualTo(1), "the picked holder's bill")
        Assert.That(CType(Find(frm, "lblSql"), Label).Text, Does.Contain("N9_N8ID=" & b))
        CType(Find(frm, "cbSelAll"), CheckBox).Checked = True
        Click(frm, "btnPrint9KImg")
        Assert.That(ReportShows("Namuna9k2020")("tblNamuna9New"), [Is].EqualTo(2), "every holder's bill")
        Click(frm, "PictureBox9")
        Assert.That(ReportShows("MagniLekh2020")("tblNamuna9New"), [Is].EqualTo(2))
    End Sub

    ''' <summary>
    ''' The collection panel of Namuna 9: the holder picked in the register, the amounts paid typed
    ''' in its second row, Save; gives the receipt number.
    ''' </summary>
    Shared Function CollectInNamuna9(frm As Form, row As Integer, pendingGhar As Double, chaluGhar As Double, chaluDiwa As Double) As String
        CellClick(CType(Find(frm, "dg1"), DataGridView), row, 3)
        Click(frm, "pnlMinimize")
        Assert.That(Find(frm, "pnlVasuli").Enabled, "the collection panel takes the picked holder")
        Dim dgNamuna10 = CType(Find(frm, "dgNamuna10"), DataGridView)
        dgNamuna10.Rows(1).Cells(3).Value = pendingGhar
        dgNamuna10.Rows(1).Cells(5).Value = chaluGhar
        dgNamuna10.Rows(1).Cells(8).Value = chaluDiwa
        Find(frm, "txtPavtiBookNo").Text = "12"
        Dim no As String = Find(frm, "txtVasuliPavtiNo").Text
        Click(frm, "btnSaveVasuliData")
        Return no
    End Function

    ''' <summary>
    ''' A collection taken in Namuna 9: the receipt is saved and the holder's dues for the year
    ''' go down by it; the receipt prints; it is in the receipt history and the collection register;
    ''' changed there, the difference is due again; deleted, the dues come back and the collection
    ''' register leaves it out.
    ''' </summary>
    <Test>
    Public Sub Namuna9CollectionReceipt()
        SetRates(0, 0, 0)
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Namuna8Entry("सीता जाधव", 0)
        Dim frm As Form = Namuna9Year("2024-2025")
        Dim dg1 = CType(Find(frm, "dg1"), DataGridView)
        dg1.Rows(0).Cells(9).Value = 300
        dg1.CurrentCell = dg1.Rows(1).Cells(9)
        Click(frm, "btnUpdateImg")

        ' The arrears, the year's house and light tax paid; the health tax left.
        Dim ghar As Double = N9(a, "2024-2025", "N9_CHALUGHAR"), diwa As Double = N9(a, "2024-2025", "N9_CHALUDIWA"), arogya As Double = N9(a, "2024-2025", "N9_CHALUHELTH")
        Assert.That(arogya, [Is].GreaterThan(0))
        Dim no As String = CollectInNamuna9(frm, 0, 300, ghar, diwa)
        Assert.That(no, [Is].EqualTo("1"))
        Assert.That(Val(Value("tblVasuliReceipt", "Vasuli_AllTotal", " where Vasuli_ID=1 and Vasuli_FYR='2024-2025'")), [Is].EqualTo(300 + ghar + diwa), "the receipt's total")
        Assert.That(Value("tblVasuliReceipt", "Vasuli_N8DBID", " where Vasuli_ID=1"), [Is].EqualTo(CStr(a)))
        Assert.That(N9(a, "2024-2025", "N9_PENDINGGHAR"), [Is].EqualTo(0), "the arrears are paid")
        Assert.That(N9(a, "2024-2025", "N9_CHALUGHAR"), [Is].EqualTo(0))
        Assert.That(N9(a, "2024-2025", "N9_CHALUDIWA"), [Is].EqualTo(0))
        Assert.That(N9(a, "2024-2025", "N9_CHALUHELTH"), [Is].EqualTo(arogya), "what was not paid is still due")

        Click(frm, "btnPrintGharImg")
        Assert.That(ReportShows("Namuna10Receipt2020")("tblNamuna10Vasuli"), [Is].EqualTo(1), "the receipt prints")

        ' The receipt history of the year, a receipt picked and printed again.
        CellClick(dg1, 0, 3)
        Click(frm, "btnPaymentHistory")
        Dim dgPavti = CType(Find(frm, "dgPavti"), DataGridView)
        Assert.That(dgPavti.Rows.Count, [Is].EqualTo(1), "today's receipt is listed")
        CellClick(dgPavti, 0, 1)
        Assert.That(Find(frm, "txtPavtiNo1").Text, [Is].EqualTo("1"))
        Click(frm, "btnPrintPavti1")
        Assert.That(ReportShows("Namuna10Receipt2020")("tblNamuna10Vasuli"), [Is].EqualTo(1))
        ' The light tax paid typed 5 less, Save the change.
        Dim txtChaluDiwa As Control = Find(frm, "txtChaluDiwa")
        txtChaluDiwa.Text = CStr(diwa - 5)
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(txtChaluDiwa, {New KeyEventArgs(Keys.D5)})
        Assert.That(AnswerYes(Sub() Click(frm, "btnBadalSave")), [Is].EqualTo("पावती मधील बदल सेव्ह करण्यात आले आहेत, धन्यवाद!" & vbLf))
        Assert.That(Val(Value("tblVasuliReceipt", "Vasuli_ChaluDiwa", " where Vasuli_ID=1")), [Is].EqualTo(diwa - 5))
        Assert.That(N9(a, "2024-2025", "N9_CHALUDIWA"), [Is].EqualTo(5), "the difference is due again")
        Assert.That(CDbl(dg1.Rows(0).Cells(14).Value), [Is].EqualTo(5), "in the register too")
        Assert.That(CDbl(dg1.Rows(0).Cells(15).Value), [Is].EqualTo(5))
        Click(frm, "imgClosePavti1")
        ' Changed again while the search shows only the other holder: saved, with no error.
        Find(frm, "txtName").Text = "सीता"
        Click(frm, "btnSearchImg")
        CellClick(dg1, 0, 3)
        Click(frm, "btnPaymentHistory")
        CellClick(dgPavti, 0, 1)
        Find(frm, "txtPavtiBookNo1").Text = "13"
        Assert.That(AnswerYes(Sub() Click(frm, "btnBadalSave")), [Is].EqualTo("पावती मधील बदल सेव्ह करण्यात आले आहेत, धन्यवाद!" & vbLf), "only the success message")
        Assert.That(Value("tblVasuliReceipt", "Vasuli_PavtiBookNumber", " where Vasuli_ID=1"), [Is].EqualTo("13"))
        Click(frm, "imgClosePavti1")
        Click(frm, "btnShowImg")

        ' The year's collection register.
        Click(frm, "btnOpenPrintSettingImg")
        Click(frm, "btnPrint9GenPG2Vasuli")
        Assert.That(ReportShows("Namuna9AllVasuliGen")("tblVasuliReport"), [Is].EqualTo(1), "the holder who paid")

        ' The receipt deleted.
        CellClick(dg1, 0, 3)
        Click(frm, "btnPaymentHistory")
        CellClick(dgPavti, 0, 1)
        Assert.That(AnswerYes(Sub() Click(frm, "btnDeletePavti1")), Does.EndWith("पावती डिलीट करण्यात आलेली आहे!, धन्यवाद" & vbLf))
        Assert.That(Value("tblVasuliReceipt", "Vasuli_IsDeleted", " where Vasuli_ID=1"), [Is].EqualTo("True"))
        Assert.That(N9(a, "2024-2025", "N9_PENDINGGHAR"), [Is].EqualTo(300), "the dues come back")
        Assert.That(N9(a, "2024-2025", "N9_CHALUDIWA"), [Is].EqualTo(diwa))
        Assert.That(CDbl(dg1.Rows(0).Cells(9).Value), [Is].EqualTo(300), "in the register too")
        Assert.That(CDbl(dg1.Rows(0).Cells(15).Value), [Is].EqualTo(diwa))
        Assert.That(dgPavti.Rows.Count, [Is].EqualTo(0), "the receipt is no longer listed")
        Click(frm, "btnPrint9GenPG2Vasuli")
        Assert.That(ReportShows("Namuna9AllVasuliGen"), Does.Not.ContainKey("tblVasuliReport"), "a deleted receipt is not collected")
    End Sub

    ''' <summary>
    ''' ENTRY › MODIFY N10 PAVTI (switched off in the menu): the village's receipts of the year between two dates are listed.
    ''' </summary>
    <Test>
    Public Sub Namuna10ReceiptsFoundByDate()
        Namuna8Entry("रामराव पाटील", 0)
        Dim frm As Form = Namuna9Year("2024-2025")
        CollectInNamuna9(frm, 0, 0, 100, 20)
        Dim paid As Double = Val(Value("tblVasuliReceipt", "Vasuli_AllTotal", " where Vasuli_ID=1"))
        Click(frm, "btnPrintGharImg")
        ReportShows("Namuna10Receipt2020")
        ' The receipts of the village last worked on (VarVillage) and of the working year (chosen at
        ' start) are the ones listed.
        ' The menu item is switched off in the designer; its handler is what a click would run.
        Dim mdi As Form = DefaultForm("MDI")
        mdi.GetType.GetMethod("MODIFYN10PAVTIToolStripMenuItem_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mdi, {mdi, EventArgs.Empty})
        Dim edit As Form = DefaultForm("frmNamuna10VasuliPavtiEdit")
        Assert.That(edit.Visible AndAlso edit.MdiParent Is mdi)
        CType(Find(edit, "dtStartDate"), DateTimePicker).Value = Date.Today.AddDays(-1)
        CType(Find(edit, "dtEndDate"), DateTimePicker).Value = Date.Today
        Click(edit, "btnPavtiShodha")
        Dim dgPavti = CType(Find(edit, "dgPavti"), DataGridView)
        Assert.That(dgPavti.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(1))
        Assert.That(CStr(dgPavti.Rows(0).Cells(33).Value), [Is].EqualTo("रामराव पाटील"))
        Assert.That(CDbl(dgPavti.Rows(0).Cells(26).Value), [Is].EqualTo(paid).Within(0.01))
    End Sub

    ''' <summary>
    ''' Runs the action and answers Yes to the question it asks, closing any other message box;
    ''' gives the messages shown, a line each. The message-box closer (Driver) waits meanwhile, as
    ''' it would answer No.
    ''' </summary>
    Shared Function AnswerYes(action As Action) As String
        Dim closer As Timer = CType(GetType(Driver).GetField("closer", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Timer)
        closer.Stop()
        Dim yes As New Timer With {.Interval = 50}, shown As String = ""
        AddHandler yes.Tick, Sub()
                                 For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "MessageBoxForm" AndAlso x.Visible).ToList
                                     shown &= CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)) & vbLf
                                     Dim b As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(x) x.Text.Replace("&", "") = "Yes")
                                     If b Is Nothing Then f.Close() Else b.PerformClick()
                                 Next
                             End Sub
        yes.Start()
        Try
            action()
        Finally
            yes.Dispose()
            closer.Start()
        End Try
        Return shown
    End Function

    ''' <summary>
    ''' ENTRY › नमुना ७ पावती: New numbers the receipt; the village's holder picked, the reason
    ''' and amount, Save; the receipts of the day are listed, one opened, changed and saved again,
    ''' printed, and deleted.
    ''' </summary>
    <Test>
    Public Sub Namuna7ReceiptSaveListEditPrintDelete()
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Dim frm As Form = OpenFromMenu("mnuNamuna7Pavti", "FrmNamuna7Pavti")
        Click(frm, "btnNewImg")
        Assert.That(Find(frm, "txtReceiptNo").Text, [Is].EqualTo("1"))
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = 0
        Dim txtName = CType(Find(frm, "txtName"), ComboBox)
        txtName.SelectedIndex = txtName.Items.IndexOf("रामराव पाटील")
        Assert.That(Find(frm, "txtPropNo").Text, [Is].EqualTo(Value("tblApplicationNew", "App_PropertyNo", " where id=" & a)), "the holder's property number")
        Find(frm, "cmbPaymentReason").Text = "बांधकाम परवानगी फी"
        ' No amount: a warning, and nothing saved.
        Find(frm, "txtAmount").Text = ""
        Click(frm, "btnSaveGharImg")
        Assert.That(Count("Select * from tblN7Receipt"), [Is].EqualTo(0), "a receipt without an amount is not saved")
        Find(frm, "txtAmount").Text = "500"
        Find(frm, "txtBookNo").Text = "3"
        Click(frm, "btnSaveGharImg")
        Assert.That(Count("Select * from tblN7Receipt where N7_NO=1 and N7_N8DBID=" & a & " and N7_AMT=500 and N7_VILLAGE='" & Villages(0) & "'"), [Is].EqualTo(1), "the receipt is saved")

        CType(Find(frm, "dtFromDate"), DateTimePicker).Value = Date.Today
        CType(Find(frm, "dtToDate"), DateTimePicker).Value = Date.Today
        Click(frm, "btnShow")
        Dim dgReceipts = CType(Find(frm, "dgReceipts"), DataGridView)
        Assert.That(dgReceipts.Rows.Count, [Is].EqualTo(1), "today's receipt is listed")
        CellClick(dgReceipts, 0, 4)
        Assert.That(Find(frm, "txtAmount").Text, [Is].EqualTo("500"))
        Find(frm, "txtAmount").Text = "600"
        Click(frm, "btnSaveGharImg")
        Assert.That(Value("tblN7Receipt", "N7_AMT", " where N7_NO=1"), [Is].EqualTo("600"), "the change is saved on the same receipt")
        Assert.That(Count("Select * from tblN7Receipt"), [Is].EqualTo(1))

        Click(frm, "btnPrintGharImg")
        Assert.That(ReportShows("N7 PAVTI")("tblN7Receipt"), [Is].EqualTo(1), "the receipt prints")

        Click(frm, "btnShowAll")
        CellClick(dgReceipts, 0, 4)
        AnswerYes(Sub() Click(frm, "btnDeleteImg"))
        Assert.That(Value("tblN7Receipt", "N7_ISDELETED", " where N7_NO=1"), [Is].EqualTo("True"), "the receipt is marked deleted")
        Click(frm, "btnShowAll")
        Assert.That(dgReceipts.Rows.Count, [Is].EqualTo(0), "a deleted receipt is not listed")
        Click(frm, "btnExitImg")
    End Sub

    ''' <summary>A box typed in and left (Tab), as the user does.</summary>
    Shared Sub TypeAndLeave(f As Control, name As String, text As String)
        Dim box As Control = Find(f, name)
        box.Text = text
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The older Namuna 10 receipt, from Namuna 9's older register (its buttons are hidden;
    ''' their handlers are what a click runs): the holder picked, the amounts paid, Save house and
    ''' water tax; the register row goes down by them; the receipt prints. REPORTS › नमुना १० हिशोब
    ''' then lists the day's receipts and prints the account.
    ''' </summary>
    <Test>
    Public Sub OlderNamuna10ReceiptAndAccount()
        SetRates(0, 0, 0)
        Dim a As Integer = Namuna8Entry("रामराव पाटील", 0)
        Dim n9 As Form = OpenFromMenu("Namuna9ToolStripMenuItem", "frmNamuna9")
        Click(n9, "btnShow")
        Dim dg1 = CType(Find(n9, "dg1"), DataGridView)
        Assert.That(dg1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(1))
        ' The arrears and totals this register keeps are typed in where Namuna 8 left them empty.
        For c = 3 To 21
            If IsDBNull(dg1.Rows(0).Cells(c).Value) Then dg1.Rows(0).Cells(c).Value = 0
        Next
        CellClick(dg1, 0, 2)
        Click(n9, "btnNamuna10")
        Dim frm As Form = DefaultForm("frmNamuna10Receipt")
        Assert.That(frm.Visible AndAlso frm.MdiParent Is DefaultForm("MDI"))
        Assert.That(Find(frm, "txtName").Text, [Is].EqualTo("रामराव पाटील"), "the picked holder")
        Dim ghar As Double = N8(a, "App_17_Total1"), diwa As Double = N8(a, "App_18_Total1")
        TypeAndLeave(frm, "txtPendingGhar1", "0")
        TypeAndLeave(frm, "txtDand1", "0")
        TypeAndLeave(frm, "txtChaluGhar1", CStr(ghar))
        TypeAndLeave(frm, "txtPendingDiwa1", "0")
        TypeAndLeave(frm, "txtChaluDiwa1", CStr(diwa))
        TypeAndLeave(frm, "txtPendingArogya1", "0")
        Find(frm, "txtChaluArogya1").Text = "0"
        Assert.That(Val(Find(frm, "txtTotalGhar1").Text), [Is].EqualTo(ghar), "the house total is worked out")
        Click(frm, "btnSaveGharImg")
        Assert.That(Count("Select * from tblNamuna10Receipt where Receipt_Name='रामराव पाटील' and Receipt_VillageName='" & Villages(0) & "'"), [Is].EqualTo(1), "the receipt is saved")
        Assert.That(Val(Value("tblNamuna10Receipt", "Receipt_TotalGhar", " where Receipt_Name='रामराव पाटील'")), [Is].EqualTo(ghar))
        Assert.That(CDbl(dg1.Rows(0).Cells(5).Value), [Is].EqualTo(0), "the register's current house tax goes down by it")
        TypeAndLeave(frm, "txtPendingPani1", "0")
        TypeAndLeave(frm, "txtChaluPani1", "25")
        Click(frm, "btnSavePaniImg")
        Assert.That(Val(Value("tblNamuna10WaterReceipt", "Receipt_TotalPani", " where Receipt_Name='रामराव पाटील'")), [Is].EqualTo(25))
        Click(frm, "btnPrintGharImg")
        ReportShows("Namuna10Receipt")
        Click(frm, "btnExitImg")

        Dim acc As Form = OpenFromMenu("AToolStripMenuItem", "RepNamunaTen2019")
        CType(Find(acc, "dt1"), DateTimePicker).Value = Date.Today
        CType(Find(acc, "dt2"), DateTimePicker).Value = Date.Today
        CType(Find(acc, "cmbKarPrakar"), ComboBox).SelectedIndex = 0
        Click(acc, "btnShowImg")
        Assert.That(CType(Find(acc, "dg1"), DataGridView).Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(1), "the day's receipt")
        Assert.That(CDbl(CType(Find(acc, "dg2"), DataGridView).Rows(0).Cells(9).Value), [Is].EqualTo(ghar + diwa), "the account's total")
        Click(acc, "btnPrintImg")
        Assert.That(ReportShows("NonPani")("tblNamuna10Report"), [Is].EqualTo(1))
        CType(Find(acc, "cmbKarPrakar"), ComboBox).SelectedIndex = 1
        Click(acc, "btnShowImg")
        Click(acc, "btnPrintImg")
        Assert.That(ReportShows("WithPani")("tblNamuna10Pani"), [Is].EqualTo(1))
        Click(acc, "btnCloseImg")

        ' Another receipt: the amounts typed and the save pictures clicked straight away (no Tab).
        CellClick(dg1, 0, 2)
        Click(n9, "btnNamuna10")
        frm = DefaultForm("frmNamuna10Receipt")
        Find(frm, "txtChaluGhar1").Text = "7"
        Click(frm, "btnSaveGharImg")
        Assert.That(Val(Value("tblNamuna10Receipt", "Receipt_TotalGhar", " where Receipt_ChaluGhar=7")), [Is].EqualTo(7), "the total of the amount typed")
        Find(frm, "txtChaluPani1").Text = "9"
        Click(frm, "btnSavePaniImg")
        Assert.That(Val(Value("tblNamuna10WaterReceipt", "Receipt_TotalPani", " where Receipt_ChaluPani=9")), [Is].EqualTo(9), "the water total too")
    End Sub
End Class
