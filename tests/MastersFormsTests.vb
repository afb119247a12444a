Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports EGramsevakPro

''' <summary>
''' The MASTER, Utility and Help forms, opened from MDI's menu as a user would: the program is
''' started through frmSplash, each test clicks a menu item, works the form's controls and reads
''' the database the job changed. Message and input boxes are answered by DialogAnswerer.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class MastersFormsTests

    ''' <summary>
    ''' Gram and Village1 are the same name, so the panchayat's own village is also the first
    ''' village seeded below.
    ''' </summary>
    Private Const Gram As String = "नांदगाव"
    Private Const Taluka As String = "अचलपूर"
    Private Const District As String = "अमरावती"
    Private Const Village1 As String = "नांदगाव"
    Private Const Village2 As String = "खंडेश्वर"

    ''' <summary>
    ''' Folder of the fresh database for the current test. Exec, Rows and OnlineFolder all build
    ''' their paths from it.
    ''' </summary>
    Private dir As String
    ''' <summary>
    ''' Shared and set only once, so every test after the first reuses the MDI window that the first
    ''' SetUp opened through the splash. TearDown leaves it open.
    ''' </summary>
    Private Shared mdiForm As Form

    <SetUp>
    Public Sub StartWithFreshDatabase()
        ' Each test starts from a new database file, so IDs and counts asserted below start from
        ' the seeded rows only.
        dir = TestDatabase.Fresh()
        ' The GP settings row keeps the names as plain text, while the village master below stores
        ' them through EncodeString. ModifyVillage's asserts depend on that difference.
        Exec("Update tblGPSetting set GP_ID='123456', GP_Gram='" & Gram & "', GP_Taluka='" & Taluka & "', GP_District='" & District & "', GP_Sun1='2024-2025', GP_Sun2='2025-2026', GP_Mobile='9999999999' where ID=1")
        Dim i As Integer = 1
        For Each v As String In {Village1, Village2}
            ' IDs come from the loop counter in the array's order, so Village1 is Village_ID 1 and
            ' Village2 is Village_ID 2. ModifyVillage reads Village_ID=2 back after renaming its
            ' second list item.
            Exec("Insert into tblVillageMaster (Village_ID,Village_Name,Village_Gram,Village_Taluka,Village_District) values (" & i & ",'" & EncodeString(v) & "','" & EncodeString(Gram) & "','" & EncodeString(Taluka) & "','" & EncodeString(District) & "')")
            i = i + 1
        Next
        If mdiForm Is Nothing Then
            ' The program's start: the splash shows the panchayat and its Start button opens MDI.
            Dim splash As Form = DefaultForm("frmSplash")
            splash.Show()
            ' MDI is read after the click, so mdiForm holds the window the start path showed.
            Click(splash, "btnStart")
            mdiForm = DefaultForm("MDI")
        End If
        ' The session as the start leaves it (a test may have changed the panchayat's names).
        Dim s As Form = DefaultForm("frmSplash")
        ' These splash labels are written again before every test because UpdateGPSetting changes
        ' them through the program; without this the next test would see the renamed panchayat.
        Find(s, "lblGPID").Text = "123456"
        Find(s, "lblGram").Text = Gram
        Find(s, "lblTaluka").Text = Taluka
        Find(s, "lblDistrict").Text = District
        Dim cmbGao As ComboBox = Find(s, "cmbGao")
        ' Cleared before refilling, so the list holds exactly the two seeded villages in ID order,
        ' whatever an earlier test left in it.
        cmbGao.Items.Clear()
        cmbGao.Items.AddRange(New Object() {Village1, Village2})
        ' The session globals are kept encoded, which is why UpdateGPSetting decodes varGram
        ' before comparing.
        varGram = EncodeString(Gram)
        VarTaluka = EncodeString(Taluka)
        VarDist = EncodeString(District)
        ' OTP restrictions start off; UpdateGPSetting_KeepsTheOTPOfARestrictedSession turns
        ' ISOTPLogin on itself.
        ISOTPLogin = False
        ISLoggedOTP = False
    End Sub

    <TearDown>
    Public Sub CloseForms()
        ' OnlineFolder sets this for the sync test. Clearing it keeps later tests from pointing at
        ' a folder under an old database directory.
        Environment.SetEnvironmentVariable("EGRAMSEVAK_ONLINE_DB_DIR", Nothing)
        ' MDI stays open: closing it ends the program.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' The splash is kept too, because SetUp writes the session labels on its instance
            ' again before the next test.
            If f IsNot mdiForm AndAlso f IsNot DefaultForm("frmSplash") Then f.Close()
        Next
        ' Releases the program's shared connection so the next SetUp can replace the database
        ' file.
        DisconnectDatabase()
    End Sub

    <Test>
    Public Sub MalakMasterMain_AddsAndChangesAHolderOfTheVillage()
        Dim f As Form = OpenFromMenu("मलमततधरकमसटरToolStripMenuItem", "FrmMalakMasterMain")
        Assert.AreEqual(Village1, Find(f, "cmbVillage").Text)
        ' An empty holder table makes the form offer ID 1 for the first holder.
        Assert.AreEqual("1", Find(f, "txtMalakID").Text)
        Find(f, "txtName").Text = "रामराव पाटील"
        Find(f, "txtWifeName").Text = "सीताबाई"
        Find(f, "txtMobileNumber").Text = "9876543210"
        Using New DialogAnswerer("")
            Click(f, "btnSave")
        End Using
        ' The row is filtered with the plain village name, so the holder table stores the village
        ' unencoded.
        Assert.AreEqual("1|रामराव पाटील|सीताबाई|9876543210", Row("Select Malak_ID,Malak_Name,Malak_WifeName,Malak_MobileNumber from tblMalakMaster where Malak_VillageName='" & Village1 & "'"))

        Dim lstName As ListBox = Find(f, "lstName")
        Assert.AreEqual(1, lstName.Items.Count)
        ' After a save the ID box moves to the next free number, 2, and the list shows the saved
        ' holder.
        Assert.AreEqual("2", Find(f, "txtMalakID").Text)
        ' Selecting the listed holder loads it back into the fields. The second save then changes
        ' that row instead of adding one: the count stays 1 and only the mobile number differs.
        lstName.SelectedIndex = 0
        Assert.AreEqual("सीताबाई", Find(f, "txtWifeName").Text)
        Find(f, "txtMobileNumber").Text = "9000000000"
        Using New DialogAnswerer("")
            Click(f, "btnSave")
        End Using
        Assert.AreEqual("1", Row("Select count(*) from tblMalakMaster"))
        Assert.AreEqual("9000000000", Row("Select Malak_MobileNumber from tblMalakMaster"))
    End Sub

    <Test>
    Public Sub ResetPWD_RefusesAWrongOldPasswordOrNewOnesThatDiffer()
        Dim f As Form = OpenFromMenu("ChangePasswordToolStripMenuItem", "frmResetPWD")
        ' The form opens as a child of the shared MDI window.
        Assert.AreSame(mdiForm, f.MdiParent)
        ' A fresh database has no password: "abc" is not the old one.
        Find(f, "txtOldPWD").Text = "abc"
        Find(f, "txtNewPWD").Text = "gp123"
        Find(f, "txtConfirmPWD").Text = "gp123"
        ' The named answerer collects the message text while Click runs the modal box, so Messages
        ' can be checked inside the Using.
        Using d As New DialogAnswerer("")
            Click(f, "btnSave")
            StringAssert.Contains("चुकीचा जुना पासवर्ड", d.Messages)
        End Using
        ' An empty old password matches the fresh database's empty one, so this time the refusal
        ' comes from the new and confirm boxes differing (gp123 against gp124).
        Find(f, "txtOldPWD").Text = ""
        Find(f, "txtConfirmPWD").Text = "gp124"
        Using d As New DialogAnswerer("")
            Click(f, "btnSave")
            StringAssert.Contains("जुळत नाहीत", d.Messages)
        End Using
        ' Both refusals leave the stored password as it was; Rows turns the null or empty field
        ' into "".
        Assert.AreEqual("", Row("Select GP_Password from tblGPSetting where ID=1"))
    End Sub

    <Test>
    Public Sub ResetPWD_SetsThePasswordTheNextStartAsksFor()
        Dim f As Form = OpenFromMenu("ChangePasswordToolStripMenuItem", "frmResetPWD")
        Find(f, "txtNewPWD").Text = "gp123"
        Find(f, "txtConfirmPWD").Text = "gp123"
        Using New DialogAnswerer("")
            Click(f, "btnSave")
        End Using
        Assert.AreEqual("gp123", Row("Select GP_Password from tblGPSetting where ID=1"))
        ' The next start (MDI is hidden, not closed: closing it ends the program).
        Dim splash As Form = DefaultForm("frmSplash")
        mdiForm.Hide()
        splash.Show()
        ' The start asks for the password in an input box. Answering "gp12", one character short,
        ' must show the wrong-password message and leave MDI hidden.
        Using d As New DialogAnswerer("gp12")
            Click(splash, "btnStart")
            StringAssert.Contains("चुकीचा पासवर्ड", d.Messages)
        End Using
        Assert.IsFalse(mdiForm.Visible)
        Using New DialogAnswerer("gp123")
            Click(splash, "btnStart")
        End Using
        ' Only the correct answer shows MDI again and hides the splash.
        Assert.IsTrue(mdiForm.Visible And Not splash.Visible)
    End Sub

    <Test>
    Public Sub Help_ShowsTheProgramsVersion()
        Dim f As Form = OpenFromMenu("AboutToolStripMenuItem1", "frmHelp")
        ' The expected version is read from the assembly that holds Module1, so the test needs no
        ' change when the version number changes.
        StringAssert.Contains(GetType(Module1).Assembly.GetName().Version.ToString, Find(f, "lblVersion").Text)
        Click(f, "btnOK")
        ' IsOpen only counts visible forms, so a hidden Help form would also pass this check.
        Assert.IsFalse(IsOpen("frmHelp"))
    End Sub

    <Test>
    Public Sub SerilizeData_NumbersTheVillagesEntriesAgainInOrder()
        ' Village1 has serials 3, 7 and 10 on ids 1, 2 and 4; Village2 has serial 5 on id 3.
        ' Renumbering Village1 in order gives 3→1, 7→2 and 10→3, and Village2 is not touched.
        Exec("Insert into tblApplicationNew (id,App_SrNo,App_1,App_Name,App_Village) values (1,3,'3','अ','" & Village1 & "'),(2,7,'7','ब','" & Village1 & "'),(3,5,'5','क','" & Village2 & "'),(4,10,'10','ड','" & Village1 & "')")
        ' The construction row points at the entry by its old serial '10' and its name. After the
        ' renumbering it must point at the new serial 3.
        Exec("Insert into tblConstDetails (Const_AppID,Const_AppName,C_ID) values ('10','ड',4)")
        Dim f As Form = OpenFromMenu("SERIALIZEDATAToolStripMenuItem", "frmSerilizeData")
        Assert.AreEqual(Village1, Find(f, "cmbVillage").Text)
        Using New DialogAnswerer("")
            Click(f, "btnStart")
        End Using
        ' Expected rows after the renumbering: id 1→1, id 2→2, id 3 keeps 5, id 4→3.
        Assert.AreEqual("1|1,2|2,3|5,4|3", Rows("Select id,App_SrNo from tblApplicationNew order by id"))
        ' The text serial App_1 and App_SRID of id 4 follow its new number as well.
        Assert.AreEqual("3|3", Row("Select App_1,App_SRID from tblApplicationNew where id=4"))
        Assert.AreEqual("3", Row("Select Const_AppID from tblConstDetails where C_ID=4"))
    End Sub

    <Test>
    Public Sub ModifyData_WritesBackTheChangedEntries()
        Exec("Insert into tblApplicationNew (id,App_SrNo,App_PropertyNo,App_Name,App_5,App_Village) values (1,1,'11','अ','अ','" & Village1 & "'),(2,2,'12','ब','ब','" & Village1 & "')")
        ' ENTRY › MODIFY ENTRY is hidden in the designer.
        Dim f As Form = OpenFromMenu("MODIFYENTRYToolStripMenuItem", "frmModifyData")
        Click(f, "btnShow")
        Dim dg1 As DataGridView = Find(f, "dg1")
        Assert.AreEqual(2, dg1.Rows.Count)
        ' Grid row 1 is the entry with id 2; only that entry is edited.
        dg1.Rows(1).Cells("App_Name").Value = "बबन शिंदे"
        dg1.Rows(1).Cells("App_PropertyNo").Value = "12/अ"
        Using New DialogAnswerer("")
            Click(f, "btnSave")
        End Using
        ' Saving writes the changed name and property number into App_5 and App_4 as well.
        Assert.AreEqual("बबन शिंदे|12/अ|बबन शिंदे|12/अ", Row("Select App_Name,App_PropertyNo,App_5,App_4 from tblApplicationNew where id=2"))
        ' The entry left unedited keeps its values.
        Assert.AreEqual("अ|11", Row("Select App_Name,App_PropertyNo from tblApplicationNew where id=1"))
    End Sub

    <Test>
    Public Sub TransferEntries_MovesTheTickedEntryToTheOtherVillage()
        ' Village1 holds ids 1 and 2 (serials 1 and 2); Village2 already holds id 3 with serial 1.
        Exec("Insert into tblApplicationNew (id,App_SrNo,App_Name,App_Village) values (1,1,'अ','" & Village1 & "'),(2,2,'ब','" & Village1 & "'),(3,1,'क','" & Village2 & "')")
        ' A Namuna 9 year row tied to entry 2 through N9_N8ID, so the move must carry it along.
        Exec("Insert into tblNamuna9YrWise (N9_ID,N9_VILLAGENAME,N9_FYR,N9_N8ID) values ('1','" & Village1 & "','2024-2025',2)")
        Dim f As Form = OpenFromMenu("ToolStripMenuItem10", "frmTransferEntries")
        Click(f, "btnShow")
        Dim dg1 As DataGridView = Find(f, "dg1")
        ' The grid lists only the selected village's entries: the two of Village1.
        Assert.AreEqual(2, dg1.Rows.Count)
        dg1.Rows(1).Cells("chk").Value = True
        ' Index 1 of the target list is Village2; the assert on App_Village confirms it.
        CType(Find(f, "cmbToVillage"), ComboBox).SelectedIndex = 1
        Using New DialogAnswerer("")
            Click(f, "btnTransfer")
        End Using
        ' The moved entry takes the next serial in Village2, after its existing serial 1, so both
        ' App_SrNo and App_1 become 2.
        Assert.AreEqual(Village2 & "|2|2", Row("Select App_Village,App_SrNo,App_1 from tblApplicationNew where id=2"))
        Assert.AreEqual(Village1, Row("Select App_Village from tblApplicationNew where id=1"))
        Assert.AreEqual(Village2, Row("Select N9_VILLAGENAME from tblNamuna9YrWise where N9_N8ID=2"))
        ' After the transfer the grid reloads and shows only the entry left in Village1.
        Assert.AreEqual(1, dg1.Rows.Count)
    End Sub

    <Test>
    Public Sub ImportOldData_MakesTheOldEntriesInNamuna8Once()
        ' A nonzero rate and value make the imported construction produce a tax above zero, which
        ' the asserts below rely on.
        Exec("Update tblConstructionRate set Rate_ConstructionRate=2, Rate_Kimat=1000 where Rate_ID=1")
        ' MDI's Load adds the columns Namuna 8's save writes to this fresh database, as a restart would.
        mdiForm.GetType().GetMethod("MDI_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mdiForm, {mdiForm, EventArgs.Empty})
        ' The old table gets three entries. The third is marked deleted and must not be imported.
        ' The first has two construction types and the second has one.
        Dim cols As String = "App_SrNo,App_Name,App_PropertyNo,App_Bhogwatdar,App_Village,App_ConstructionType1,App_ConstructionTypeSide1_1,App_ConstructionTypeSide2_1,App_ConstructionType2,App_ConstructionTypeSide1_2,App_ConstructionTypeSide2_2,App_IsDeleted"
        Exec("Insert into tblApplication (" & cols & ") values (1,'अ','101','भ','" & Village1 & "','dPps ?kj','10','20','dPps ?kj','5','4',0),(2,'ब','102','','" & Village1 & "','dPps ?kj','10','30','','','',0),(3,'क','103','','" & Village1 & "','dPps ?kj','10','30','','','',1)")
        ' Utility › IMPORT DATA is hidden in the designer.
        Dim f As Form = OpenFromMenu("IMPORTDATAToolStripMenuItem", "frmImportOldData")
        Using New DialogAnswerer("")
            Click(f, "btnImport")
        End Using
        ' Only the two entries that are not deleted arrive. The holder field lands in
        ' App_BhogwatdarName, and an empty one stays empty.
        Assert.AreEqual("1|अ|101|भ|" & Village1 & ",2|ब|102||" & Village1, Rows("Select App_SrNo,App_Name,App_PropertyNo,App_BhogwatdarName,App_Village from tblApplicationNew order by App_SrNo"))
        ' Namuna 8 opens an imported entry with its construction rows and the taxes it worked out.
        Dim n8 As Form = DefaultForm("FrmApplicationFormNew")
        Click(n8, "btnSearchImg")
        ' Item 0 of the search list is entry 'अ', the one with two construction types.
        CType(Find(n8, "cmbList"), ListBox).SelectedIndex = 0
        Assert.AreEqual(2, CType(Find(n8, "lstConstructionType1"), ListBox).Items.Count)
        ' Both of its construction types were saved as construction rows under its name.
        Assert.AreEqual("2", Row("Select count(*) from tblConstDetails where Const_AppName='अ'"))
        Dim tax As Double = Val(Row("Select App_TotalGrossTax from tblApplicationNew where App_Name='अ'"))
        Assert.Greater(tax, 0)
        ' The total shown by Namuna 8 equals the gross tax stored by the import.
        Assert.AreEqual(tax, Val(Find(n8, "lblTotalTotal").Text))
        Using New DialogAnswerer("")
            Click(f, "btnImport")
        End Using
        ' A second import of the same entries adds nothing: the count stays 2.
        Assert.AreEqual("2", Row("Select count(*) from tblApplicationNew"))
        ' With the demo GP id Namuna 8's save refuses the eleventh entry, and the import stops there.
        Find(DefaultForm("frmSplash"), "lblGPID").Text = "101145"
        ' Adds old entries 4 to 13, ten in all. With entries 1 and 2 already imported, eight more
        ' (4 to 11) reach ten, and entry 12 is refused.
        Exec("Insert into tblApplication (" & cols & ") values " & String.Join(",", Enumerable.Range(4, 10).Select(Function(k) "(" & k & ",'ड" & k & "','" & k & "','','" & Village1 & "','dPps ?kj','10','10','','','',0)")))
        Using answers As New DialogAnswerer("")
            Click(f, "btnImport")
            ' Splitting on the refusal text and subtracting one counts how often it appeared.
            ' Exactly one means the import stopped at the first refusal. Messages is passed as the
            ' failure text.
            Assert.AreEqual(1, Split(answers.Messages, "कृपया डेमो व्हर्जन मध्ये १० पेक्षां जास्त नोंदणी करणा येणार नाही").Length - 1, answers.Messages)
            StringAssert.Contains("8 नोंदी नमुना ८ मध्ये", answers.Messages)
        End Using
        ' Ten entries; the highest serial is 11 because imported entries keep their old serials
        ' (1, 2, then 4 to 11).
        Assert.AreEqual("10|11", Row("Select count(*),max(App_SrNo) from tblApplicationNew"))
    End Sub

    <Test>
    Public Sub Test_Opens()
        ' ENTRY › test is hidden in the designer and opens its form outside MDI.
        Menu("TestToolStripMenuItem1")
        Dim f As Form = DefaultForm("frmTest")
        Assert.IsTrue(f.Visible)
        ' The form must have no MDI parent.
        Assert.IsNull(f.MdiParent)
    End Sub

    <Test>
    Public Sub UpdateGPSetting_SavesThePanchayatAndTheSessionSeesIt()
        Dim f As Form = OpenFromMenu("UPDATEGPSETTINGToolStripMenuItem", "frmUpdateGPSetting")
        ' The form shows the GP id and names seeded by SetUp.
        Assert.AreEqual("123456", Find(f, "lblGPID").Text)
        Assert.AreEqual(Gram, Find(f, "txtGram").Text)
        Assert.AreEqual("2024-2025", Find(f, "txtSun1").Text)
        Find(f, "txtGram").Text = "नवे नांदगाव"
        Find(f, "txtSun1").Text = "2025-2026"
        Find(f, "txtSun2").Text = "2026-2027"
        Find(f, "txtMobile").Text = "8888888888"
        ' Ticking the OTP box is stored as GP_OTPLogin 1; Rows writes booleans as 1 or 0.
        CType(Find(f, "cbOTPLogin"), CheckBox).Checked = True
        Using New DialogAnswerer("")
            Click(f, "btnSave")
        End Using
        ' The taluka was not edited and keeps its value.
        Assert.AreEqual("123456|नवे नांदगाव|" & Taluka & "|2025-2026|2026-2027|8888888888|1", Row("Select GP_ID,GP_Gram,GP_Taluka,GP_Sun1,GP_Sun2,GP_Mobile,GP_OTPLogin from tblGPSetting where ID=1"))
        Dim splash As Form = DefaultForm("frmSplash")
        ' The save updates the splash labels and the session globals as well as the table. SetUp
        ' restores them for the next test.
        Assert.AreEqual("नवे नांदगाव", Find(splash, "lblGram").Text)
        Assert.AreEqual("2025-2026", Find(splash, "txtSun1").Text)
        Assert.AreEqual("नवे नांदगाव", DecodeString(varGram))
        Assert.AreEqual("8888888888", GPMobile)
    End Sub

    <Test>
    Public Sub UpdateGPSetting_KeepsTheOTPOfARestrictedSession()
        ' OTP login on and not confirmed: MDI shuts MASTER; the OTP's mobile stays as it is.
        ISOTPLogin = True
        ' Both flags are set before the form opens, because the form reads them when it is shown.
        ISLoggedOTP = False
        Dim f As Form = OpenFromMenu("UPDATEGPSETTINGToolStripMenuItem", "frmUpdateGPSetting")
        ' Only the mobile number and the OTP box are locked; the other fields stay editable.
        Assert.IsFalse(Find(f, "txtMobile").Enabled)
        Assert.IsFalse(Find(f, "cbOTPLogin").Enabled)
        Assert.IsTrue(Find(f, "txtGram").Enabled)
    End Sub

    <Test>
    Public Sub ModifyVillage_RefusesAWrongCode_AndRenamesOrRemovesAVillage()
        Exec("Insert into tblApplicationNew (id,App_SrNo,App_Name,App_Village) values (1,1,'अ','" & Village2 & "')")
        Exec("Insert into tblNamuna9YrWise (N9_ID,N9_VILLAGENAME,N9_FYR,N9_N8ID) values ('1','" & Village2 & "','2024-2025',1)")
        ' The menu asks for a code in an input box. The answer "1" is wrong, so the form must not
        ' appear.
        Using d As New DialogAnswerer("1")
            Menu("ToolStripMenuItem9")
            StringAssert.Contains("चुकीचा संकेतांक", d.Messages)
        End Using
        Assert.IsFalse(IsOpen("frmModifyVillage"))

        ' Behind the code (no test works it out): the form as the menu opens it.
        Dim f As Form = DefaultForm("frmModifyVillage")
        ' Opened by hand with the same MDI parent the menu would give it.
        f.MdiParent = mdiForm
        f.Show()
        Dim lstVillage As ListBox = Find(f, "lstVillage")
        ' The list shows the seeded villages in ID order, with plain names.
        Assert.AreEqual(New String() {Village1, Village2}, lstVillage.Items.Cast(Of String).ToArray)
        ' Index 1 is Village2 (Village_ID 2), the village that owns entry 1 and its Namuna 9 row.
        lstVillage.SelectedIndex = 1
        Find(f, "txtVillage").Text = "खंडेश्वर बु."
        Using New DialogAnswerer("")
            Click(f, "btnUpdate")
        End Using
        ' The village master stores the new name encoded. The entry and the Namuna 9 row get the
        ' plain new name.
        Assert.AreEqual(EncodeString("खंडेश्वर बु."), Row("Select Village_Name from tblVillageMaster where Village_ID=2"))
        Assert.AreEqual("खंडेश्वर बु.", Row("Select App_Village from tblApplicationNew where id=1"))
        Assert.AreEqual("खंडेश्वर बु.", Row("Select N9_VILLAGENAME from tblNamuna9YrWise where N9_N8ID=1"))

        ' A village with entries stays; one without goes.
        lstVillage.SelectedIndex = 1
        ' Index 1 is still the renamed village. It owns entry 1, so deleting it is refused with a
        ' message.
        Using d As New DialogAnswerer("")
            Click(f, "btnDelete")
            StringAssert.Contains("नोंदी आहेत", d.Messages)
        End Using
        ' Index 0 is Village1, which has no entries here, so deleting it goes through.
        lstVillage.SelectedIndex = 0
        Using New DialogAnswerer("")
            Click(f, "btnDelete")
        End Using
        ' Only the renamed village remains in the master.
        Assert.AreEqual(EncodeString("खंडेश्वर बु."), Rows("Select Village_Name from tblVillageMaster"))
    End Sub

    <Test>
    Public Sub SetEnglishDetails_SavesTheCertificatesEnglishNames()
        Dim f As Form = OpenFromMenu("mnuAddEnglishVillages", "frmSetEnglishDetails")
        Dim dg As DataGridView = Find(f, "dg")
        Assert.AreEqual(2, dg.Rows.Count)
        ' The grid's first column lists the villages in ID order.
        Assert.AreEqual(Village1, dg.Rows(0).Cells(0).Value)
        Assert.AreEqual(Village2, dg.Rows(1).Cells(0).Value)
        dg.Rows(0).Cells(1).Value = "Nandgaon"
        dg.Rows(1).Cells(1).Value = "Khandeshwar"
        Find(f, "txtGP").Text = "Nandgaon"
        Find(f, "txtTaluka").Text = "Achalpur"
        Find(f, "txtDistrict").Text = "Amravati"
        Using New DialogAnswerer("")
            Click(f, "btnSave")
        End Using
        ' VillageNo is the 0-based grid row, so the second village is stored as 1. CheckFieldData
        ' looks it up by that number.
        Assert.AreEqual("0|Nandgaon,1|Khandeshwar", Rows("Select VillageNo,VillageName from tblVillageEnglish order by VillageNo"))
        Assert.AreEqual("Nandgaon|Achalpur|Amravati", Rows("Select DakhlaGP,DakhlaTaluka,DakhlaDistrict from tblDakhlaGP"))
        ' What a certificate form looks up for its second village.
        Assert.AreEqual("Khandeshwar", CheckFieldData("tblVillageEnglish", "VillageName", " where VillageNo=1"))
    End Sub

    <Test>
    Public Sub ChangeMalmattaVarnan_ChangesTheDescriptionAndItsCopies()
        ' Both type columns of the construction row hold the old description, so both must change.
        Exec("Insert into tblConstDetails (Const_Type,Const_TmpConstType,Const_AppName,C_ID) values ('dPps ?kj','dPps ?kj','अ',1)")
        ' App_7 has two lines joined by CR LF, and the first begins with the old description. Only
        ' that part should change.
        Exec("Insert into tblApplicationNew (id,App_SrNo,App_Name,App_Village,App_7) values (1,1,'अ','" & Village1 & "','dPps ?kj-' || char(13) || char(10) || '[kkyh tkxk-')")
        Dim f As Form = OpenFromMenu("ChangeMalmtttaVarnanToolStripMenuItem", "FrmChangeMalmattaVarnan")
        Dim cmbOldVarnan As ComboBox = Find(f, "cmbOldVarnan")
        ' The old description is selected by its text, not by position.
        cmbOldVarnan.SelectedIndex = cmbOldVarnan.Items.IndexOf("dPps ?kj")
        Find(f, "txtNewVarnan").Text = "dPps ?kj ¼tquk½"
        Using New DialogAnswerer("")
            Click(f, "btnChange")
        End Using
        ' Rate row 1 keeps its ID under the new description, and no row with the old one is left.
        Assert.AreEqual("1", Row("Select Rate_ID from tblConstructionRate where Rate_PropertyDescription='dPps ?kj ¼tquk½'"))
        Assert.AreEqual("0", Row("Select count(*) from tblConstructionRate where Rate_PropertyDescription='dPps ?kj'"))
        Assert.AreEqual("dPps ?kj ¼tquk½|dPps ?kj ¼tquk½", Row("Select Const_Type,Const_TmpConstType from tblConstDetails where C_ID=1"))
        ' Only the first line of App_7 changed; the line break and the second line are kept.
        Assert.AreEqual("dPps ?kj ¼tquk½-" & vbCrLf & "[kkyh tkxk-", Row("Select App_7 from tblApplicationNew where id=1"))
    End Sub

    <Test>
    Public Sub SyncData_CopiesThePanchayatsOnlineReceipts()
        ' Points the program's online database at a folder under this test's database directory.
        Dim online As String = OnlineFolder()
        ' Connecting once before inserting, so OnlineExec writes into the file the program's own
        ' connection opened in that folder.
        ConnectToOnlineDB()
        DisconnectToOnlineDB()
        ' Two payments belong to GP 123456 and one to another GP. Only the first two should be
        ' copied.
        OnlineExec(online, "Insert into tblDebitedPaymentDetails (PAYMENT_ID,PAYMENT_GPID,PAYMENT_IS_SHRINKED,PAYMENT_RECEIPTNO,PAYMENT_FYR,PAYMENT_LOCALDBID,PAYMENT_ALLTOTAL,PAYMENT_ISDELETED,PAYMENT_ISONLINE) values (7,'123456',0,1,'2024-2025',1,150,0,1),(8,'123456',0,2,'2024-2025',2,80,0,1),(9,'999999',0,3,'2024-2025',3,60,0,1)")
        ' ENTRY › Sync Data Online is disabled in the designer; the test enables it to click it.
        MenuItems(mdiForm.Controls.OfType(Of MenuStrip).First.Items).First(Function(i) i.Name = "SYNCHRONISEToolStripMenuItem").Enabled = True
        Dim f As Form = OpenFromMenu("SYNCHRONISEToolStripMenuItem", "FrmSyncData")
        Using d As New DialogAnswerer("")
            Click(f, "btnStart")
            StringAssert.Contains("धन्यवाद", d.Messages)
        End Using
        ' The two copied payments become local receipts 1 and 2, keeping their online IDs 7 and 8
        ' and their totals.
        Assert.AreEqual("1|7|150,2|8|80", Rows("Select Vasuli_ID,Vasuli_OnlineTblID,Vasuli_AllTotal from tblVasuliReceipt order by Vasuli_ID"))
        ' The copied payments are marked in the online table; the other GP's payment stays at 0.
        Assert.AreEqual("7|1,8|1,9|0", OnlineRows(online, "Select PAYMENT_ID,PAYMENT_IS_SHRINKED from tblDebitedPaymentDetails order by PAYMENT_ID"))
        Assert.AreEqual(2, CType(Find(f, "ProgressBar1"), ProgressBar).Value)
        ' The progress bar and status show 2 of 2, counting only this GP's payments.
        Assert.AreEqual("2 / 2", Find(f, "lblStatus").Text)
    End Sub

    ' ---------------------------------------------------------------------------------------------

    Private Shared Function IsOpen(ByVal typeName As String) As Boolean
        ' Only visible forms count, so a form that is hidden but still loaded reads as closed.
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = typeName AndAlso f.Visible)
    End Function

    ' The program's shared connection is closed first, so it holds no lock on the file (its code
    ' connects again whenever it needs to).
    Private Sub Exec(ByVal sql As String)
        DisconnectDatabase()
        TestDatabase.Exec(dir, sql)
    End Sub

    ''' <summary>A folder of its own for the online server's catalog files.</summary>
    Private Function OnlineFolder() As String
        ' The online folder sits under the test database's directory, so each test that uses it
        ' gets its own.
        Dim online As String = Path.Combine(dir, "OnlineDB")
        Environment.SetEnvironmentVariable("EGRAMSEVAK_ONLINE_DB_DIR", online)
        Return online
    End Function

    Private Function OnlineDbFile(ByVal online As String) As String
        ' OnlineExec and OnlineRows open this file with their own connections, apart from the
        ' program's online connection.
        Return Path.Combine(online, "dalriLin.db")
    End Function

    Private Sub OnlineExec(ByVal online As String, ByVal sql As String)
        Using con As New SqliteConnection("Data Source=" & OnlineDbFile(online))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Function OnlineRows(ByVal online As String, ByVal sql As String) As String
        Return Rows(sql, OnlineDbFile(online))
    End Function

    ''' <summary>The rows of a query, fields joined with "|" and rows with ",".</summary>
    Private Function Rows(ByVal sql As String, Optional ByVal dbFile As String = Nothing) As String
        Dim lines As New List(Of String)
        ' Same reason as in Exec: the program's shared connection must not hold the file while the
        ' test reads it.
        DisconnectDatabase()
        ' Without a file argument this reads the test database in dir.
        Using con As New SqliteConnection("Data Source=" & If(dbFile, Path.Combine(dir, "AppData.accdb")))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    Do While rd.Read()
                        Dim fields As New List(Of String)
                        For i As Integer = 0 To rd.FieldCount - 1
                            Dim v As Object = rd.GetValue(i)
                            ' Booleans are written as 1 or 0, so expected strings such as
                            ' GP_OTPLogin's "1" do not depend on how True is formatted.
                            If TypeOf v Is Boolean Then v = If(CBool(v), 1, 0)
                            ' Nulls become "", so an unset field such as a fresh password compares
                            ' equal to "".
                            fields.Add(If(IsDBNull(v), "", Convert.ToString(v)))
                        Next
                        lines.Add(String.Join("|", fields))
                    Loop
                End Using
            End Using
        End Using
        ' Two rows of two fields give, for example, "1|7,2|8"; no rows give "".
        Return String.Join(",", lines)
    End Function

    Private Function Row(ByVal sql As String) As String
        ' Same result as Rows. Nothing checks that only one row came back; callers pick queries
        ' that return one.
        Return Rows(sql)
    End Function

    ''' <summary>
    ''' While in use, closes each message box (keeping its text in Messages) and answers each input
    ''' box with the given text; both are plain forms under Mono, found among the open forms.
    ''' </summary>
    Private Class DialogAnswerer
        Implements IDisposable
        ''' <summary>
        ''' A Windows Forms timer ticks on the UI thread through the message loop. A modal box runs
        ''' its own loop, so ticks keep arriving while Click waits on the box. The fixture's STA
        ''' thread is needed for this.
        ''' </summary>
        Private ReadOnly timer As New Timer With {.Interval = 100}
        Private ReadOnly answer As String
        ''' <summary>
        ''' Each captured message text is followed by a line feed, so several boxes in one Using all
        ''' end up here.
        ''' </summary>
        Public Messages As String = ""

        Public Sub New(ByVal inputAnswer As String)
            answer = inputAnswer
            AddHandler timer.Tick, AddressOf Answer_Tick
            timer.Start()
        End Sub

        Private Sub Answer_Tick(ByVal sender As Object, ByVal e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                ' A message box form is closed whether or not its private text field is found;
                ' without the field its text is simply not recorded.
                If f.GetType().Name.Contains("MessageBox") Then
                    Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then Messages &= CStr(text.GetValue(f)) & vbLf
                    f.Close()
                ElseIf f.GetType() Is GetType(Form) AndAlso f.Visible Then
                    Dim box As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                    Dim ok As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK")
                    If box IsNot Nothing AndAlso ok IsNot Nothing Then
                        box.Text = answer
                        ok.PerformClick()
                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' Stopping the timer ends the auto-answering, so boxes after the Using stay open; each
        ''' answerer must be disposed.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Stop()
            timer.Dispose()
        End Sub
    End Class
End Class
