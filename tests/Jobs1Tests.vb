Imports System.Reflection

''' <summary>
''' The masters, the Namuna 8 bulk change, the Namuna 9 jobs and the receipts, run as a user runs
''' them: start from frmSplash, open the form from MDI's menu (or from the form that opens it),
''' enter the data, Save/Show/Print; the rows must be saved, the totals worked out, the report in
''' frmReport's viewer. One test per job.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class Jobs1Tests
    ' The program's default form instances (My.Forms) are Friend to it, so they are reached by
    ' reflection, as in CertificateTests.
    Shared ReadOnly App As Assembly = GetType(EGramsevakPro.frmRateMaster).Assembly
    <ThreadStatic> Shared closer As Timer

    Const Gram As String = "सावरगाव", Taluka As String = "अकोला", District As String = "अकोला"
    Shared ReadOnly Villages As String() = {"सावरगाव", "पिंपरी"}

    Shared Function DefaultForm(name As String) As Form
        Dim forms As Object = App.GetType("EGramsevakPro.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType.GetProperty(name).GetValue(forms), Form)
    End Function

    Shared Function Find(f As Control, name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>A click as the user gives it, also on picture boxes, labels and hidden buttons.</summary>
    Shared Sub Click(f As Control, name As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Find(f, name), {EventArgs.Empty})
    End Sub

    Shared Sub LinkClick(f As Control, name As String)
        Dim link = CType(Find(f, name), LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Every item of the menu, submenus included.</summary>
    Shared Function MenuItems(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return items.Cast(Of ToolStripItem).SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripMenuItem, MenuItems(CType(i, ToolStripMenuItem).DropDownItems), {})))
    End Function

    ''' <summary>The MDI menu item's click; the form must open inside MDI.</summary>
    Shared Function OpenFromMenu(item As String, form As String) As Form
        Dim mdi As Form = DefaultForm("MDI")
        Dim mi As ToolStripItem = MenuItems(mdi.Controls.OfType(Of MenuStrip).First.Items).First(Function(i) i.Name = item)
        GetType(ToolStripItem).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mi, {EventArgs.Empty})
        Dim frm As Form = DefaultForm(form)
        Assert.That(frm.Visible AndAlso frm.MdiParent Is mdi, form & " opens inside MDI")
        Return frm
    End Function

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
        Assert.That(EGramsevakPro.ReportMode, [Is].EqualTo(mode))
        Dim report As Form = DefaultForm("frmReport")
        Try
            Assert.That(report.Visible, mode & ": frmReport shows")
            Dim viewer As Control = Find(report, "CrystalReportViewer1")
            Assert.That(CallByName(viewer, "ReportSource", CallType.Get), [Is].Not.Null, mode & ": the viewer has the report")
            Return viewer.Controls.OfType(Of TabControl).First.TabPages.Cast(Of TabPage).ToDictionary(Function(p) p.Text.Split(" "c)(0), Function(p) p.Controls.OfType(Of DataGridView).First.Rows.Count)
        Finally
            report.Close()
        End Try
    End Function

    ''' <summary>
    ''' A fresh database with the panchayat, its location masters and two villages, then the
    ''' program started from frmSplash.
    ''' </summary>
    <SetUp>
    Public Sub StartProgram()
        If closer Is Nothing Then
            closer = New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "MessageBoxForm").ToList
                                            f.Close()
                                        Next
                                    End Sub
            closer.Start()
        End If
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
        CType(Find(splash, "btnStart"), Button).PerformClick()
        ' MDI's Load brings a database up to date (columns it adds itself); a program already
        ' running does it again for this fresh database, as a restart would.
        If started Then mdi.GetType.GetMethod("MDI_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mdi, {mdi, EventArgs.Empty})
    End Sub

    ''' <summary>J1: MASTER › दर चार्ट shows the stored rates and settings; Save writes the changes.</summary>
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
        Click(frm, "btnSaveImg")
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
        Click(frm, "btnExitImg")
    End Sub

    ''' <summary>J2: the scheme tab of the rate chart: New proposes the next number, Save stores the scheme, it is listed.</summary>
    <Test>
    Public Sub SchemeMasterSavesANewScheme()
        Dim frm As Form = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        Dim before As Integer = Count("Select * from tblSchemeMaster")
        Click(frm, "btnNewScheme")
        Assert.That(Find(frm, "cmbSchemeID").Text, [Is].EqualTo(CStr(before + 1)))
        Find(frm, "cmbScheme").Text = "अभय योजना"
        Find(frm, "TxtSchemeDescription").Text = "थकबाकीवर सूट"
        Find(frm, "TxtSchemeDiscount").Text = "10"
        Click(frm, "btnSaveScheme")
        Assert.That(Count("Select * from tblSchemeMaster"), [Is].EqualTo(before + 1))
        Assert.That(Val(Value("tblSchemeMaster", "SCHEME_DISCOUNT", " where SCHEME_NAME='अभय योजना'")), [Is].EqualTo(10))
        Click(frm, "btnExitImg")
        frm = OpenFromMenu("RATECHARTToolStripMenuItem", "frmRateMaster")
        Dim cmbScheme = CType(Find(frm, "cmbScheme"), ComboBox)
        cmbScheme.SelectedIndex = cmbScheme.Items.IndexOf("अभय योजना")
        Assert.That(Find(frm, "TxtSchemeDiscount").Text, [Is].EqualTo("10"), "a listed scheme shows its details")
        Click(frm, "btnExitImg")
    End Sub
End Class
