Imports System.Reflection

''' <summary>
''' The entry forms, run as a user runs them from MDI's menu on data typed into them: Namuna 8
''' (FrmApplicationFormNew) and the old application form (FrmApplicationForm). One test per job. The fixture has a thread of its own, so the program it starts
''' (default forms are per thread) is not the one other fixtures find running.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class EventsTests

    Const Gram As String = "सावरगाव"
    Const Taluka As String = "अकोला"
    Const District As String = "अकोला"
    Shared ReadOnly Villages As String() = {"सावरगाव", "पिंपरी"}

    Shared Function Count(sql As String) As Integer
        Return EGramsevakPro.CheckTotalRecords(sql, "t")
    End Function

    Shared Function Value(table As String, field As String, where As String) As String
        Return EGramsevakPro.CheckFieldData(table, field, where)
    End Function

    ''' <summary>
    ''' A fresh database with the panchayat, its location masters and two villages, then the
    ''' program started from frmSplash, once per test thread (MDI's start-up brings the database
    ''' up to date, so the tests share it and keep to their own villages and tables).
    ''' </summary>
    <SetUp>
    Public Sub StartProgram()
        CloseMessageBoxes()
        If DefaultForm("MDI").Visible Then Return
        Dim dir As String = TestDatabase.Fresh()
        TestDatabase.Exec(dir, "update tblGPSetting set GP_Gram='" & Gram & "',GP_Taluka='" & Taluka & "',GP_District='" & District & "',GP_Sun1='2024-2025',GP_Sun2='2027-2028'")
        TestDatabase.Exec(dir, "insert into tblDistrictMaster(District_ID,District_Name) values (1,'" & District & "')")
        TestDatabase.Exec(dir, "insert into tblTalukaMaster(Taluka_ID,Taluka_Name,Taluka_District) values (1,'" & Taluka & "','" & District & "')")
        TestDatabase.Exec(dir, "insert into tblGram(Gram_ID,Gram_Name,Gram_Taluka,Gram_District) values (1,'" & Gram & "','" & Taluka & "','" & District & "')")
        For i = 0 To Villages.Length - 1
            TestDatabase.Exec(dir, "insert into tblVillageMaster(Village_ID,Village_Name,Village_Gram,Village_Taluka,Village_District) values (" & i + 1 & ",'" & EGramsevakPro.EncodeString(Villages(i)) & "','" & EGramsevakPro.EncodeString(Gram) & "','" & EGramsevakPro.EncodeString(Taluka) & "','" & EGramsevakPro.EncodeString(District) & "')")
        Next
        ' A house rate, so the tax table has something to work out.
        TestDatabase.Exec(dir, "update tblConstructionRate set Rate_ConstructionRate=2, Rate_Kimat=1000 where Rate_ID=1")

        Dim splash As Form = DefaultForm("frmSplash")
        splash.Show()
        CType(Find(splash, "btnStart"), Button).PerformClick()
    End Sub

    ''' <summary>Namuna 8 entry: New, one construction row, Save; the row and its tax are stored.</summary>
    Shared Function EnterNamuna8(frm As Form, name As String, village As Integer) As Integer
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = village
        Click(frm, "btnNewImg")
        Find(frm, "txtNAme").Text = name
        ' The user picks the construction kind from the list.
        Dim kind = CType(Find(frm, "cmbConstructionType"), ComboBox)
        kind.SelectedIndex = 0
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kind, {EventArgs.Empty})
        Find(frm, "txtConstructionTypeSide1").Text = "10"
        Find(frm, "txtConstructionTypeSide2").Text = "20"
        Find(frm, "txtConYear").Text = "2015"
        Click(frm, "btnAddItemsImg")
        Assert.That(CType(Find(frm, "lstConstructionType1"), ListBox).Items.Count, [Is].EqualTo(1), "the construction row is added")
        Click(frm, "btnSaveImg")
        Return CInt(Val(Value("tblApplicationNew", "id", " where App_Name='" & name & "'")))
    End Function

    ''' <summary>One construction row: the kind at that place in the list (Rate_ID - 1), its sides, Add.</summary>
    Shared Sub AddRow(frm As Form, kind As Integer, side1 As String, side2 As String)
        Dim cmb = CType(Find(frm, "cmbConstructionType"), ComboBox)
        cmb.SelectedIndex = kind
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cmb, {EventArgs.Empty})
        Find(frm, "txtConstructionTypeSide1").Text = side1
        Find(frm, "txtConstructionTypeSide2").Text = side2
        If Find(frm, "txtConYear").Enabled Then Find(frm, "txtConYear").Text = "2015"
        Click(frm, "btnAddItemsImg")
    End Sub

    <Test>
    Public Sub Namuna8EntrySaveSearchUpdateDelete()
        Menu("APPLICATIONFORMNEWToolStripMenuItem")
        Dim frm As Form = DefaultForm("FrmApplicationFormNew")
        Assert.That(frm.Visible AndAlso frm.MdiParent Is DefaultForm("MDI"), "Namuna 8 opens inside MDI")
        Dim cmbVillage1 = CType(Find(frm, "cmbVillage1"), ComboBox)
        Assert.That(cmbVillage1.Items.Cast(Of Object).Select(Function(x) x.ToString), [Is].EqualTo(Villages), "the panchayat's villages are listed")

        Dim id As Integer = EnterNamuna8(frm, "रामराव पाटील", 0)
        Assert.That(id, [Is].GreaterThan(0), "the entry is saved")
        Assert.That(Value("tblApplicationNew", "App_Village", " where id=" & id), [Is].EqualTo(Villages(0)))
        Assert.That(Count("Select * from tblConstDetails where Const_AppName='रामराव पाटील'"), [Is].EqualTo(1), "its construction row is saved")
        Dim tax As Double = Val(Value("tblApplicationNew", "App_TotalGrossTax", " where id=" & id))
        Assert.That(tax, [Is].GreaterThan(0), "the tax table gives a tax")
        Assert.That(tax, [Is].EqualTo(Val(Find(frm, "lblGhgarpattiTotal").Text) + Val(Find(frm, "lblDiwabattiTotal").Text) + Val(Find(frm, "lblArogyakarTotal").Text) + Val(Find(frm, "lblPanipattiTotal").Text) + Val(Find(frm, "lblSafaiKarTotal").Text) + Val(Find(frm, "lblToiletTotal").Text)).Within(0.01))

        ' Search: the village's entries are listed; picking one loads it.
        Click(frm, "btnNewImg")
        Click(frm, "btnSearchImg")
        Dim cmbList = CType(Find(frm, "cmbList"), ListBox)
        Assert.That(cmbList.Items.Count, [Is].EqualTo(1))
        cmbList.SelectedIndex = 0
        Assert.That(Find(frm, "txtNAme").Text, [Is].EqualTo("रामराव पाटील"), "picking the entry loads it")
        Assert.That(CType(Find(frm, "lstConstructionType1"), ListBox).Items.Count, [Is].EqualTo(1))

        ' Update, with a fixed tax (its amount opens only while the box is ticked) and a document
        ' row added on the Preview tab, which Update stores.
        Find(frm, "txtWifeName").Text = "सीता"
        Dim fixTax = CType(Find(frm, "CbFixTax"), CheckBox)
        fixTax.Checked = True
        fixTax.Checked = False
        Assert.That(Find(frm, "txtFixTax").Enabled, [Is].False)
        fixTax.Checked = True
        Assert.That(Find(frm, "txtFixTax").Enabled)
        Find(frm, "txtFixTax").Text = "500"
        Click(frm, "btnAddRow1")
        CType(Find(frm, "dg1"), DataGridView).Rows(0).Cells(2).Value = "naksha.jpg"
        Click(frm, "btnUpdateImg")
        Assert.That(Value("tblApplicationNew", "App_WifeName", " where id=" & id), [Is].EqualTo("सीता"), "Update writes the change")
        Assert.That(Val(Value("tblApplicationNew", "App_FixTaxAmt", " where id=" & id)), [Is].EqualTo(500))
        Assert.That(Value("tblImages", "Img_Path", " where Img_OwnerName='रामराव पाटील'"), [Is].EqualTo("naksha.jpg"), "the document is stored")
        Click(frm, "btnShowPrintPanel")
        Click(frm, "btnPnlPrintHide")
        Assert.That(Find(frm, "pnlPrintSetting").Visible, [Is].False, "the print panel closes")

        ' Delete
        cmbList.SelectedIndex = 0
        Click(frm, "btnDeleteImg")
        Assert.That(Value("tblApplicationNew", "App_IsDeleted", " where id=" & id), [Is].EqualTo("True"), "Delete marks the entry")
        Click(frm, "btnSearchImg")
        Assert.That(cmbList.Items.Count, [Is].EqualTo(0), "a deleted entry is not listed")

        ' The next entries go to the second village; areas stay in square feet (index 0).
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = 1
        Dim rows = CType(Find(frm, "lstConstructionType1"), ListBox)
        ' A side that is not a number is refused before any list takes the row.
        Click(frm, "btnNewImg")
        Assert.DoesNotThrow(Sub() AddRow(frm, 0, "12a", "20"), "a side of 12a is refused")
        Assert.That(rows.Items.Count, [Is].EqualTo(0), "and no list takes the row")

        ' A building row (Rate_Type 11) is saved.
        Click(frm, "btnNewImg")
        Find(frm, "txtNAme").Text = "गणेश जोशी"
        AddRow(frm, 5, "10", "20")
        Assert.DoesNotThrow(Sub() Click(frm, "btnSaveImg"), "a building row saves")
        Assert.That(Count("Select * from tblApplicationNew where App_Name='गणेश जोशी'"), [Is].EqualTo(1))

        ' A tower row (Rate_Type 13) then a house row: both areas go to square metres.
        Click(frm, "btnNewImg")
        Find(frm, "txtNAme").Text = "मनोरा कंपनी"
        AddRow(frm, 6, "10", "10")
        AddRow(frm, 0, "10", "20")
        Click(frm, "btnSaveImg")
        Assert.That(Val(Value("tblApplicationNew", "App_12_total1", " where App_Name='मनोरा कंपनी'")), [Is].EqualTo(300 / 10.76391041670972).Within(0.01), "300 sq ft in sq m")

        ' An open-land row of 0 x 0 before a house row is dropped, and the entry saves.
        Click(frm, "btnNewImg")
        Find(frm, "txtNAme").Text = "शांता पवार"
        AddRow(frm, 4, "0", "0")
        AddRow(frm, 0, "10", "20")
        Assert.DoesNotThrow(Sub() Click(frm, "btnSaveImg"), "the empty open-land row does not stop Save")
        Assert.That(Count("Select * from tblConstDetails where Const_AppName='शांता पवार'"), [Is].EqualTo(1), "only the house row is stored")

        ' Another entry of an owner already in the owner master updates his wife and mobile there.
        Click(frm, "btnNewImg")
        Find(frm, "txtNAme").Text = "गणेश जोशी"
        Find(frm, "txtWifeName").Text = "सुमन"
        Find(frm, "txtMobileNumber").Text = "9876543210"
        AddRow(frm, 0, "10", "20")
        Click(frm, "btnSaveImg")
        Assert.That(Value("tblMalakMaster", "Malak_WifeName", " where Malak_Name='गणेश जोशी'"), [Is].EqualTo("सुमन"), "the owner master takes the wife")
        Assert.That(Value("tblMalakMaster", "Malak_MobileNumber", " where Malak_Name='गणेश जोशी'"), [Is].EqualTo("9876543210"))

        ' With no plot area typed (0), a ticked sanitation tax takes the first band's rate.
        TestDatabase.Exec(Nothing, "update tblElectricityAndHealthTax set EH_1TO300_Safai=10,EH_ABOVE700_Safai=30")
        Click(frm, "btnNewImg")
        Find(frm, "txtNAme").Text = "सुरेश माने"
        CType(Find(frm, "cbSafaiKar"), CheckBox).Checked = True
        AddRow(frm, 0, "10", "20")
        Click(frm, "btnSaveImg")
        Assert.That(Val(Value("tblApplicationNew", "App_SafaiKarEkun", " where App_Name='सुरेश माने'")), [Is].EqualTo(10))

        Click(frm, "btnExitImg")
        Assert.That(frm.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub OldApplicationFormSaveSearchUpdateDelete()
        Menu("APPLICATIONFORMToolStripMenuItem")
        Dim frm As Form = DefaultForm("FrmApplicationForm")
        Assert.That(frm.Visible AndAlso frm.MdiParent Is DefaultForm("MDI"), "the old form opens inside MDI")
        Assert.That(CType(Find(frm, "cmbDistrict1"), ComboBox).Items.Count, [Is].EqualTo(1), "Load lists the districts")

        CType(Find(frm, "Button1"), Button).PerformClick()
        Find(frm, "cmbDistrict").Text = District
        Find(frm, "cmbTaluka").Text = Taluka
        Find(frm, "cmbGram").Text = Gram
        Find(frm, "cmbVillage").Text = Villages(1)
        Find(frm, "txtSrNo").Text = "7"
        Find(frm, "txtName").Text = "dey"
        For Each side In {"txtPlotSide1", "txtPlotSide2", "txtPlotSide3", "txtPlotSide4", "txtPlotTotalCountSide1", "txtPlotTotalCountSide2", "txtPlotTotalCountSide3", "txtPlotTotalCountSide4"}
            Find(frm, side).Text = "10"
        Next
        ' A construction row goes in with Enter in its second side.
        Find(frm, "cmbConstructionType").Text = Value("tblConstructionRate", "Rate_PropertyDescription", " where Rate_ID=1")
        Find(frm, "txtConstructionTypeSide1").Text = "10"
        Dim side2 As Control = Find(frm, "txtConstructionTypeSide2")
        side2.Text = "12"
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(side2, {New KeyPressEventArgs(ChrW(13))})
        Assert.That(CType(Find(frm, "lstConstructionType1"), ListBox).Items.Count, [Is].EqualTo(1))
        CType(Find(frm, "btnSave"), Button).PerformClick()
        Assert.That(Count("Select * from tblApplication where App_Name='dey' and App_Village='" & Villages(1) & "' and App_SrNo=7"), [Is].EqualTo(1), "Save writes the entry")
        Assert.That(Value("tblApplication", "App_ConstructionTypeSide2_1", " where App_Name='dey'"), [Is].EqualTo("12"))

        ' A single-storey house, both second-floor sides empty, saves; it is the same serial and
        ' name in the first village (the Delete below must leave it).
        CType(Find(frm, "Button1"), Button).PerformClick()
        Find(frm, "cmbVillage").Text = Villages(0)
        Find(frm, "txtSrNo").Text = "7"
        Find(frm, "txtName").Text = "dey"
        For Each side In {"txtPlotSide1", "txtPlotSide2", "txtPlotSide3", "txtPlotSide4", "txtPlotTotalCountSide1", "txtPlotTotalCountSide2", "txtPlotTotalCountSide3", "txtPlotTotalCountSide4"}
            Find(frm, side).Text = "10"
        Next
        Find(frm, "txtSecondFloorSide1").Text = ""
        Find(frm, "txtSecondFloorSide2").Text = ""
        Find(frm, "cmbConstructionType").Text = Value("tblConstructionRate", "Rate_PropertyDescription", " where Rate_ID=1")
        Find(frm, "txtConstructionTypeSide1").Text = "10"
        side2.Text = "12"
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(side2, {New KeyPressEventArgs(ChrW(13))})
        Assert.DoesNotThrow(Sub() CType(Find(frm, "btnSave"), Button).PerformClick(), "no second floor is no obstacle")
        Assert.That(Count("Select * from tblApplication where App_Name='dey' and App_Village='" & Villages(0) & "' and App_SrNo=7"), [Is].EqualTo(1))

        ' Search panel: district, taluka, gram, village, Search, pick.
        CType(Find(frm, "Button1"), Button).PerformClick()
        CType(Find(frm, "cmbDistrict1"), ComboBox).SelectedIndex = 0
        CType(Find(frm, "cmbTaluka1"), ComboBox).SelectedIndex = 0
        CType(Find(frm, "cmbGram1"), ComboBox).SelectedIndex = 0
        Dim cmbVillage1 = CType(Find(frm, "cmbVillage1"), ComboBox)
        cmbVillage1.SelectedIndex = Array.IndexOf(Villages, Villages(1))
        CType(Find(frm, "btnSearch"), Button).PerformClick()
        Dim cmbList = CType(Find(frm, "cmbList"), ListBox)
        Assert.That(cmbList.Items.Count, [Is].EqualTo(1))
        cmbList.SelectedIndex = 0
        Assert.That(Find(frm, "txtName").Text, [Is].EqualTo("dey"), "picking the entry loads it")
        Assert.That(CType(Find(frm, "cmbsr"), ListBox).SelectedIndex, [Is].EqualTo(0))

        ' Print Range: the village's entries from serial 7 to 7.
        Find(frm, "txtFrom").Text = "7"
        Find(frm, "txtTo").Text = "7"
        Click(frm, "btnPrintRange")
        Assert.That(Jobs1Tests.ReportShows("Summery")("tblApplication"), [Is].EqualTo(1))

        Find(frm, "txtWifeName").Text = "lhrk"
        CType(Find(frm, "BTNUPDATE"), Button).PerformClick()
        Assert.That(Value("tblApplication", "App_WifeName", " where App_Name='dey'"), [Is].EqualTo("lhrk"), "Update writes the change")

        CType(Find(frm, "Button4"), Button).PerformClick()
        Assert.That(Value("tblApplication", "App_IsDeleted", " where App_Name='dey'"), [Is].EqualTo("True"), "Delete marks the entry")
        Assert.That(Value("tblApplication", "App_IsDeleted", " where App_Name='dey' and App_Village='" & Villages(0) & "'"), [Is].EqualTo("False"), "the other village's entry stays")

        CType(Find(frm, "BTNEXIT"), Button).PerformClick()
        Assert.That(frm.Visible, [Is].False)
    End Sub
End Class
