Imports System.Reflection

''' <summary>
''' The certificates, run as a user runs them: start from frmSplash, MDI › CERTIFICATES, click the
''' certificate in the side menu, New, type the applicant, Save, Print; the entry must be in its
''' list and frmReport must show it. One test per family of certificates.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class CertificateTests

    ''' <summary>Starts the program on this test's thread, unless it already runs there.</summary>
    <SetUp>
    Public Sub StartProgram()
        CloseMessageBoxes()
        If DefaultForm("MDI").Visible Then Return
        ' Two villages of the panchayat with their English names, and the panchayat's English names,
        ' as frmAddVillages and frmSetEnglishDetails keep them.
        Dim dir As String = TestDatabase.Fresh()
        Dim gram As String = EGramsevakPro.EncodeString(EGramsevakPro.CheckFieldData("tblGPSetting", "GP_Gram", " where ID=1"))
        Dim villages = {"सावरगाव", "पिंपरी"}, english = {"Savargaon", "Pimpri"}
        For i = 0 To 1
            TestDatabase.Exec(dir, "insert into tblVillageMaster(Village_ID,Village_Name,Village_Gram) values (" & i + 1 & ",'" & EGramsevakPro.EncodeString(villages(i)).Replace("'", "''") & "','" & gram.Replace("'", "''") & "')")
            TestDatabase.Exec(dir, "insert into tblVillageEnglish(VillageNo,VillageName) values (" & i & ",'" & english(i) & "')")
        Next
        TestDatabase.Exec(dir, "update tblDakhlaGP set DakhlaGP='Savargaon',DakhlaTaluka='Akola',DakhlaDistrict='Akola'")
        Dim splash As Form = DefaultForm("frmSplash")
        splash.Show()
        CType(Find(splash, "btnStart"), Button).PerformClick()
    End Sub

    ''' <summary>MDI › CERTIFICATES, then a click on the certificate's label in the side menu.</summary>
    Shared Function OpenCertificate(label As String, form As String) As Form
        Dim mdi As Form = DefaultForm("MDI")
        mdi.Controls.OfType(Of MenuStrip).First.Items.Find("ToolStripMenuItem6", True)(0).PerformClick()
        Dim item As Control = Find(DefaultForm("frmCertificate"), label)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {EventArgs.Empty})
        Dim frm As Form = DefaultForm(form)
        Assert.That(frm.Visible AndAlso frm.MdiParent Is mdi, form & " opens inside MDI")
        Return frm
    End Function

    ''' <summary>Print, then check frmReport is up with a report in its viewer, and close it.</summary>
    Shared Sub PrintShows(frm As Form, mode As String)
        CType(Find(frm, "btnPrint"), Button).PerformClick()
        Assert.That(EGramsevakPro.ReportMode, [Is].EqualTo(mode))
        Dim report As Form = DefaultForm("frmReport")
        Try
            Assert.That(report.Visible, frm.Name & ": frmReport shows")
            Assert.That(CallByName(Find(report, "CrystalReportViewer1"), "ReportSource", CallType.Get), [Is].Not.Null, frm.Name & ": the viewer has the report")
            ' The saved entry is among the rows the viewer shows.
            Dim tabs As TabControl = Find(report, "CrystalReportViewer1").Controls.OfType(Of TabControl).First
            Assert.That(tabs.TabPages.Cast(Of TabPage).Sum(Function(p) CType(p.Controls.OfType(Of DataGridView).First.DataSource, DataTable).Rows.Count), [Is].GreaterThan(0), frm.Name & ": the viewer shows the entry")
        Finally
            report.Close()
        End Try
    End Sub

    ''' <summary>New, type every field, Save: the entry is saved, listed and picked.</summary>
    Shared Sub NewAndSave(frm As Form, table As String)
        Dim before As Integer = EGramsevakPro.CheckTotalRecords("Select * from " & table, table)
        Dim fees As Integer = EGramsevakPro.CheckTotalRecords("Select * from tblDakhlaRegister", "tblDakhlaRegister")
        CType(Find(frm, "btnNEw"), Button).PerformClick()
        For Each tb In Find(frm, "Panel1").Controls.OfType(Of TextBox).Where(Function(t) t.Name <> "txtID")
            tb.Text = frm.Name & " " & tb.Name
        Next
        CType(Find(frm, "btnSave"), Button).PerformClick()
        Assert.That(EGramsevakPro.CheckTotalRecords("Select * from " & table, table), [Is].EqualTo(before + 1), frm.Name & " saves a row")
        Assert.That(EGramsevakPro.CheckTotalRecords("Select * from tblDakhlaRegister", "tblDakhlaRegister"), [Is].EqualTo(fees + 1), frm.Name & " logs its fee in the register")
        Dim lstName = CType(Find(frm, "lstName"), ListBox)
        Assert.That(lstName.Items.Count, [Is].EqualTo(before + 1))
        Assert.That(lstName.SelectedIndex, [Is].EqualTo(before), frm.Name & " picks the new entry")
        Assert.That(lstName.Text, Does.StartWith(frm.Name))
    End Sub

    Shared Sub Certificate(label As String, form As String, table As String, mode As String)
        Dim frm As Form = OpenCertificate(label, form)
        NewAndSave(frm, table)
        PrintShows(frm, mode)
        CType(Find(frm, "btnExit"), Button).PerformClick()
    End Sub

    <Test>
    Public Sub PersonCertificatesPrintThroughTheirFillRoutines()
        Certificate("Label14", "frmWidow", "tblWidow", "Widow")
        Certificate("Label6", "FrmLatrinDakhla", "tblToilet", "Toilet")
        Certificate("Label2", "frmNoDues", "tblNoDues", "NoDues")
        Certificate("Label9", "frmNiradhar", "tblNiradhar", "Niradhar")
        Certificate("Label10", "frmVartnuk", "tblVartnuk", "Vartnuk")
    End Sub

    <Test>
    Public Sub MarriageCertificatePrints()
        Certificate("Label8", "frmVivah", "tblVivahNondani", "Vivah")
    End Sub

    <Test>
    Public Sub CertificateWithItsOwnReportPrints()
        Certificate("lblRahiwashiDakhala", "frmRahiwashiDakhala", "tblRahiwashi", "Rahiwashi")
    End Sub

    <Test>
    Public Sub ReceiptPrintsTheFeeOfASavedCertificate()
        Dim frm As Form = OpenCertificate("Label14", "frmWidow")
        NewAndSave(frm, "tblWidow")
        CType(Find(frm, "btnExit"), Button).PerformClick()
        Dim receipt As Form = OpenCertificate("Label17", "frmReceipt")
        Dim lstName = CType(Find(receipt, "lstName"), ListBox)
        lstName.SelectedIndex = lstName.Items.Count - 1
        Assert.That(lstName.Text, [Is].EqualTo("frmWidow txtAppName1"), "the register lists the saved certificate")
        PrintShows(receipt, "Receipt")
        CType(Find(receipt, "btnExit"), Button).PerformClick()
    End Sub
End Class
