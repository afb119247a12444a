''' <summary>
''' The reports and the ownership transfer, run as a user runs them: start from frmSplash, open the
''' form from its MDI menu (from Namuna 8 for the transfer), Show/Print; frmReport must show the
''' rows of the Namuna 8 entries in its viewer. One test per job.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class ReportsTests
    ''' <summary>
    ''' Holds the path returned by TestDatabase.Fresh for the Exec calls; it is set only when SetUp
    ''' actually starts the program.
    ''' </summary>
    Shared dir As String

    Const Gram As String = "सावरगाव", Taluka As String = "अकोला", District As String = "अकोला"
    ''' <summary>
    ''' The first village carries the same name as the gram.
    ''' </summary>
    Shared ReadOnly Villages As String() = {"सावरगाव", "पिंपरी"}

    ''' <summary>
    ''' A fresh database with the panchayat, its two villages and three Namuna 8 entries (the
    ''' columns Namuna 8's save writes that the reports read), then the program from frmSplash.
    ''' </summary>
    <SetUp>
    Public Sub StartProgram()
        CloseMessageBoxes()
        ' Seeding happens only when the program starts, so transfers made by one test remain for
        ' later tests.
        If DefaultForm("MDI").Visible Then Return
        dir = TestDatabase.Fresh()
        ' The single settings row gets the gram, taluka, district and both year spans that the
        ' reports print.
        TestDatabase.Exec(dir, "update tblGPSetting set GP_Gram='" & Gram & "',GP_Taluka='" & Taluka & "',GP_District='" & District & "',GP_Sun1='2024-2025',GP_Sun2='2025-2026' where ID=1")
        For i = 0 To 1
            ' Village IDs come out as 1 and 2, and the names are stored through EncodeString,
            ' unlike the plain names in tblApplicationNew.
            TestDatabase.Exec(dir, "insert into tblVillageMaster(Village_ID,Village_Name,Village_Gram) values (" & i + 1 & ",'" & EGramsevakPro.EncodeString(Villages(i)) & "','" & EGramsevakPro.EncodeString(Gram) & "')")
        Next
        ' There are two entries in the first village (101 and 102) and one in the second (201),
        ' with gross totals 185, 285 and 405; the sums checked later come from these rows.
        TestDatabase.Exec(dir, "insert into tblApplicationNew(App_SrNo,App_Sun1,App_Sun2,App_District,App_Taluka,App_Gram,App_Village,App_PropertyNo,App_Name,App_5,App_WifeName,App_17_Total1,App_18_Total1,App_19_total1,App_20_total1,App_20_total1_1,App_SafaiKarEkun,App_10_total1,App_TotalGrossTax) values " &
            "(1,'2024-2025','2025-2026','" & District & "','" & Taluka & "','" & Gram & "','" & Villages(0) & "','101','रामराव पाटील','रामराव पाटील','सीता','100','20','10','50','0',5,'30','185')," &
            "(2,'2024-2025','2025-2026','" & District & "','" & Taluka & "','" & Gram & "','" & Villages(0) & "','102','शाम जाधव','शाम जाधव','राधा','200','20','10','50','0',5,'40','285')," &
            "(1,'2024-2025','2025-2026','" & District & "','" & Taluka & "','" & Gram & "','" & Villages(1) & "','201','हरी पवार','हरी पवार','गीता','300','30','15','0','60',0,'','405')")
        Dim splash As Form = DefaultForm("frmSplash")
        splash.Show()
        Click(splash, "btnStart")
    End Sub

    ''' <summary>
    ''' Print, check the mode and that frmReport shows the report; gives the viewer's data tables
    ''' (tab title to row count) and named texts, then closes frmReport.
    ''' </summary>
    Shared Function PrintShows(frm As Form, button As String, mode As String, ByRef texts As Dictionary(Of String, String)) As Dictionary(Of String, Integer)
        ' The button's click must leave the expected ReportMode before frmReport is inspected.
        Click(frm, button)
        Assert.That(EGramsevakPro.ReportMode, [Is].EqualTo(mode))
        Dim report As Form = DefaultForm("frmReport")
        Try
            Assert.That(report.Visible, frm.Name & ": frmReport shows")
            Dim viewer As Control = Find(report, "CrystalReportViewer1")
            Assert.That(CallByName(viewer, "ReportSource", CallType.Get), [Is].Not.Null, frm.Name & ": the viewer has the report")
            texts = viewer.Controls.OfType(Of ListView).First.Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.Text, Function(i) i.SubItems(1).Text)
            ' Maps each tab title's first word to the row count of that tab's grid.
            Return viewer.Controls.OfType(Of TabControl).First.TabPages.Cast(Of TabPage).ToDictionary(Function(p) p.Text.Split(" "c)(0), Function(p) p.Controls.OfType(Of DataGridView).First.Rows.Count)
        Finally
            ' The Finally block closes frmReport even when an assertion fails, so it is not left
            ' open for the next test.
            report.Close()
        End Try
    End Function

    <Test>
    Public Sub IndexListShowsTheEntriesOfTheVillage()
        Dim frm As Form = OpenFromMenu("इडकसयदToolStripMenuItem", "frmRepIndexNew")
        CType(Find(frm, "cmbVillage"), ComboBox).Text = Villages(0)
        Click(frm, "btnSearch")
        ' The new-row placeholder is excluded; 470 is 185 plus 285, the first village's two gross
        ' totals.
        Assert.That(CType(Find(frm, "dg1"), DataGridView).Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(2))
        Assert.That(Find(frm, "txtTotal").Text, [Is].EqualTo("470"))
        Dim texts As Dictionary(Of String, String) = Nothing
        Dim tables = PrintShows(frm, "Button1", "Index", texts)
        Assert.That(tables("tblApplicationNew"), [Is].EqualTo(2), "the viewer lists the village's two entries")
        Click(frm, "Button2")
    End Sub

    <Test>
    Public Sub Report1ShowsTheVillageWiseAbstract()
        Dim frm As Form = OpenFromMenu("Report1ToolStripMenuItem", "frmRep1")
        Click(frm, "btnShow")
        Assert.That(Find(frm, "lblVillage1").Text, [Is].EqualTo(Villages(0)))
        ' The first village has two properties, and its first column is 100 plus 200, which gives
        ' 300.
        Assert.That(Find(frm, "lblPropertyNo1").Text, [Is].EqualTo("2"))
        Assert.That(Find(frm, "lblCol1_1").Text, [Is].EqualTo("300"))
        Dim texts As Dictionary(Of String, String) = Nothing
        PrintShows(frm, "btnPrint", "Report1", texts)
        Assert.That(texts("lblVillage2"), [Is].EqualTo(Villages(1)))
        ' 875 is the sum of all three gross totals; 60 is the second village's special water.
        Assert.That(texts("lblTotalGross"), [Is].EqualTo("875"))
        Assert.That(texts("lblCol5Gross"), [Is].EqualTo("60"))
        ' Health and water grosses, and the second village's special water.
        Assert.That({texts("lblCol3Gross"), texts("lblCol4Gross"), texts("lblCol5_2")}, [Is].EqualTo({"35", "100", "60"}))
        Assert.That(texts("txtGram"), [Is].EqualTo(Gram))
        Assert.That(texts("txtSun1"), [Is].EqualTo("2024-2025"))
        Click(frm, "btnExit")
    End Sub

    <Test>
    Public Sub TaxReportShowsTheVillageWiseTaxes()
        Dim frm As Form = OpenFromMenu("TaxReportToolStripMenuItem", "frmRepTax")
        Dim texts As Dictionary(Of String, String) = Nothing
        PrintShows(frm, "btnPrint", "RepTax", texts)
        Assert.That(texts("lblVillage1"), [Is].EqualTo(Villages(0)))
        ' The second village's total is its single entry's 405; the first column's gross is 100 +
        ' 200 + 300 = 600.
        Assert.That(texts("lblTotal2"), [Is].EqualTo("405"))
        Assert.That(texts("lblCol1Gross"), [Is].EqualTo("600"))
        ' Health and water grosses, and the second village's special water.
        Assert.That({texts("lblCol3Gross"), texts("lblCol4Gross"), texts("lblCol5_2")}, [Is].EqualTo({"35", "100", "60"}))
        Assert.That(texts("txtsun2"), [Is].EqualTo("2025-2026"))
        Click(frm, "btnExit")
    End Sub

    <Test>
    Public Sub NewTaxReportPrintsThisPanchayatsTaxes()
        Dim frm As Form = OpenFromMenu("Report2ToolStripMenuItem", "frmRepTaxNew")
        Dim texts As Dictionary(Of String, String) = Nothing
        PrintShows(frm, "btnPrint", "RepTax", texts)
        Assert.That(texts("txtGram"), [Is].EqualTo(Gram))
        Assert.That(texts("lblPropertyNo1"), [Is].EqualTo("2"))
        Assert.That(texts("lblTotalGross"), [Is].EqualTo("875"))
        Click(frm, "btnExit")
    End Sub

    ''' <summary>
    ''' Namuna 8 with the second entry picked (as its search leaves it), Transfer, the new holder,
    ''' Save: the entry has the new owner and keeps the old one and the transfer number, and
    ''' tblFerfar records the change.
    ''' </summary>
    Shared Function Transfer(newName As String) As Form
        Dim n8 As Form = OpenFromMenu("APPLICATIONFORMNEWToolStripMenuItem", "FrmApplicationFormNew")
        ' The id of entry 102 is looked up so that the picked row and the later checks refer to
        ' it.
        Dim id As String = EGramsevakPro.CheckFieldData("tblApplicationNew", "id", " where App_PropertyNo='102'")
        Dim cmbsr = CType(Find(n8, "cmbsr"), ListBox), lstCode = CType(Find(n8, "lstCode"), ListBox)
        ' cmbsr and lstCode are parallel lists: serial number "2" and the entry's id sit at the
        ' same index, as a search would leave them.
        cmbsr.Items.Clear() : lstCode.Items.Clear()
        cmbsr.Items.Add("2") : lstCode.Items.Add(id)
        cmbsr.SelectedIndex = 0 : lstCode.SelectedIndex = 0
        Find(n8, "cmbVillage").Text = Villages(0)
        Find(n8, "txtPropNo").Text = "102"
        Find(n8, "txtNAme").Text = "शाम जाधव"
        Find(n8, "txtWifeName").Text = "राधा"
        Click(n8, "btnFerfar")
        Dim frm As Form = DefaultForm("frmFerfar")
        Assert.That(frm.Visible AndAlso frm.MdiParent Is DefaultForm("MDI"), "frmFerfar opens inside MDI")
        Assert.That(Find(frm, "lblOldName").Text, [Is].EqualTo("शाम जाधव"))
        Find(frm, "txtNewName").Text = newName
        Find(frm, "txtNewWifeName").Text = "मीरा"
        Find(frm, "txtReason").Text = "ठराव क्र. 12"
        Click(frm, "btnSave")
        ' After Save, the entry must hold the new name, keep the old name in AppFerName and point
        ' to the transfer's number.
        Assert.That(EGramsevakPro.CheckFieldData("tblApplicationNew", "App_Name", " where id=" & id), [Is].EqualTo(newName))
        Assert.That(EGramsevakPro.CheckFieldData("tblApplicationNew", "AppFerName", " where id=" & id), [Is].EqualTo("शाम जाधव"))
        Assert.That(EGramsevakPro.CheckFieldData("tblApplicationNew", "AppFerfarID", " where id=" & id), [Is].EqualTo(Find(frm, "lblID").Text))
        Assert.That(EGramsevakPro.CheckFieldData("tblFerfar", "Ferfar_NewName", " where Ferfar_ID=" & Find(frm, "lblID").Text), [Is].EqualTo(newName))
        Assert.That(Find(n8, "txtNAme").Text, [Is].EqualTo(newName), "Namuna 8 shows the new holder")
        Return frm
    End Function

    <Test>
    Public Sub TransferChangesTheOwnerAndPrintsTheEntry()
        Dim frm As Form = Transfer("मोहन देशमुख")
        Dim texts As Dictionary(Of String, String) = Nothing
        Dim tables = PrintShows(frm, "btnPrint", "Ferfar", texts)
        Assert.That(tables("tblFerfar"), [Is].EqualTo(1))
        Click(frm, "btnExit")
    End Sub

    <Test>
    Public Sub TransferRegisterListsTheTransfersOfThePeriod()
        ' A different new name from the other transfer test keeps the two transfers apart in the
        ' shared database.
        Click(Transfer("गणेश कदम"), "btnExit")
        Dim frm As Form = OpenFromMenu("फरफररजसटरToolStripMenuItem", "frmFerfarRegister")
        ' The range ends today, so a transfer saved during this run falls inside it.
        CType(Find(frm, "dtFromDate"), DateTimePicker).Value = Date.Today.AddDays(-1)
        CType(Find(frm, "dtToDate"), DateTimePicker).Value = Date.Today
        Dim texts As Dictionary(Of String, String) = Nothing
        Dim tables = PrintShows(frm, "btnPrint", "FerfarRegister", texts)
        ' The expected count is all of tblFerfar, because the other transfer test may already have
        ' added a row to the same database.
        Assert.That(tables("tblFerfar"), [Is].EqualTo(EGramsevakPro.CheckTotalRecords("Select * from tblFerfar", "tblFerfar")))
        Assert.That(texts("txtTitle"), Does.Contain(Gram))
        Click(frm, "btnExit")
    End Sub
End Class
