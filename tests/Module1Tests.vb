Imports System.IO
Imports Mono.Data.Sqlite
Imports EGramsevakPro

''' <summary>
''' The global module's helpers, called as the forms call them, on a database made here.
''' </summary>
<TestFixture>
Public Class Module1Tests

    Private tmpDir As String

    <SetUp>
    Public Sub MakeDatabase()
        tmpDir = Path.Combine(Path.GetTempPath(), "egs-module1-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(tmpDir)
        Dim dbPath As String = Path.Combine(tmpDir, "AppData.accdb")
        Using con As New SqliteConnection("Data Source=" & dbPath)
            con.Open()
            For Each ddl As String In New String() {
                "CREATE TABLE tblRate (id INTEGER, Rate_Penalty DOUBLE, Rate_NoticeFees DOUBLE)",
                "INSERT INTO tblRate VALUES (1, 12.5, NULL)",
                "INSERT INTO tblRate VALUES (2, 7, 3)",
                "CREATE TABLE tblApplicationNew (id INTEGER PRIMARY KEY, App_SrNo INTEGER, App_Name TEXT, App_Village TEXT)",
                "INSERT INTO tblApplicationNew VALUES (1, 5, 'रामराव पाटील', 'नांदगाव')",
                "INSERT INTO tblApplicationNew VALUES (2, 5, 'रामराव पाटील', 'खंडेश्वर')",
                "INSERT INTO tblApplicationNew VALUES (3, 6, 'सीता जाधव', 'खंडेश्वर')",
                "CREATE TABLE tblVillageMaster (Village_ID INTEGER, Village_Name TEXT, Village_Gram TEXT, Village_Taluka TEXT, Village_District TEXT)",
                "CREATE TABLE tblConfig (id INTEGER, Setting_ID INTEGER PRIMARY KEY, setting_Tip YESNO NOT NULL DEFAULT 0, setting_GhardiwaIndex TEXT, Setting_GharDiwaOnKhaliJagaIndex TEXT, Setting_GharDiwaOnManoraIndex TEXT, Setting_Namuna8Tip TEXT, Setting_LangSupport TEXT, Setting_AutoCalcTotal YESNO NOT NULL DEFAULT 0, Setting_FormulaNumber INTEGER, Setting_LangSupportMalmattaVarnan TEXT)",
                "INSERT INTO tblConfig VALUES (1, 1, 1, '1', '0', '1', 'टीप', '0', 1, 1, '1')"}
                Using cmd As New SqliteCommand(ddl, con)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        DisconnectDatabase()
        cnn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath
    End Sub

    <TearDown>
    Public Sub RemoveDatabase()
        DisconnectDatabase()
        cnn.ConnectionString = CnnConnectionString
        Try
            Directory.Delete(tmpDir, True)
        Catch ex As IOException
        End Try
    End Sub

    Private Sub AddVillage(ByVal name As String, ByVal gram As String)
        ModifyData("Insert into tblVillageMaster (Village_ID,Village_Name,Village_Gram,Village_Taluka,Village_District) values (1,'" & EncodeString(name) & "','" & EncodeString(gram) & "','" & EncodeString("तालुका") & "','" & EncodeString("जिल्हा") & "')")
    End Sub

    <Test>
    Public Sub CheckFieldData_GivesTheFirstRowsValueAsText()
        Assert.AreEqual("12.5", CheckFieldData("tblRate", "Rate_Penalty", " where id=1"))
        ' No leading space and no WHERE at all both work; without WHERE the first row counts.
        Assert.AreEqual("7", CheckFieldData("tblRate", "Rate_Penalty", "Where id=2"))
        Assert.AreEqual("12.5", CheckFieldData("tblRate", "Rate_Penalty", ""))
    End Sub

    <Test>
    Public Sub CheckFieldData_GivesEmptyTextForNoRowOrNull()
        Assert.AreEqual("", CheckFieldData("tblRate", "Rate_Penalty", " where id=99"))
        Assert.AreEqual("", CheckFieldData("tblRate", "Rate_NoticeFees", " where id=1"))
    End Sub

    <Test>
    Public Sub CheckFieldDataWithVar_BindsByPosition()
        ' FrmApplicationFormNew.5.vb: name then village, whatever the placeholders are called.
        Assert.AreEqual("2", CheckFieldDataWithVar("tblApplicationNEw", "ID", "Where App_SrNo=5 And app_Name=@TmpVar1 And App_Village=@TmpVar2", "रामराव पाटील", "खंडेश्वर"))
        ' One placeholder with another name, second value Nothing.
        Assert.AreEqual("3", CheckFieldDataWithVar("tblApplicationNew", "ID", " where App_Name=@tmpVillage", "सीता जाधव", Nothing))
        Assert.AreEqual("", CheckFieldDataWithVar("tblApplicationNew", "ID", " where App_Name=@TmpVar1", "कोणी नाही", Nothing))
        Assert.AreEqual(2, CheckTotalRecordsWithVar("Select * from tblApplicationNew where App_Village=@tmpVar1", "tblApplicationNew", "खंडेश्वर", Nothing))
        Assert.AreEqual(3, CheckTotalRecords("Select * from tblApplicationNew", "tblApplicationNew"))
    End Sub

    <Test>
    Public Sub EncodeString_RoundTripsMarathiWithoutApostrophes()
        For Each name As String In New String() {"नांदगाव खंडेश्वर", "श्री. गणेश नगर (पूर्व)", "O'Brien", "euksjsph [kqyh tkxk", ""}
            Dim enc As String = EncodeString(name)
            Assert.IsFalse(enc.Contains("'"), enc)
            Assert.AreEqual(name, DecodeString(enc))
        Next
        ' A name as typed is not an encoding and comes back as it is.
        Assert.AreEqual("नांदगाव", DecodeString("नांदगाव"))
        Assert.AreEqual("Test", DecodeString("Test"))
    End Sub

    <Test>
    Public Sub AddVillageToComboBox_ShowsTheGramsVillagesDecoded()
        AddVillage("नांदगाव", "खंडेश्वर")
        AddVillage("शिरसगाव", "खंडेश्वर")
        AddVillage("दुसरे गाव", "दुसरी ग्रामपंचायत")
        Using combo As New ComboBox
            ' The gram encoded, as frm8ARegister sets it, and as typed, as the cascades set it.
            varGram = EncodeString("खंडेश्वर")
            AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram order by Village_ID asc", combo, "Village_Name", True)
            CollectionAssert.AreEquivalent(New String() {"नांदगाव", "शिरसगाव"}, combo.Items.Cast(Of String)().ToArray())
            varGram = "खंडेश्वर"
            AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", combo, "Village_Name", True)
            Assert.AreEqual(2, combo.Items.Count)
        End Using
    End Sub

    <Test>
    Public Sub UpgradeRoutines_AddOnlyWhatIsMissing()
        Assert.IsFalse(CheckColumnExist("App_SafaiKarChalu", "tblApplicationNew"))
        UpdateSafaiKar()
        UpdateSafaiKar()
        Assert.IsTrue(CheckColumnExist("App_SafaiKarPending", "tblApplicationNew"))
        Assert.IsTrue(CheckColumnExist("App_SafaiKarChalu", "tblApplicationNew"))
        Assert.IsTrue(CheckColumnExist("App_SafaiKarEkun", "tblApplicationNew"))

        UpdateSafaiAndLatrinKarIsFiledKar()
        UpdateSafaiAndLatrinKarIsFiledKar()
        ' Rows that were there read as not ticked, as the forms assign the flag to Checked.
        Assert.AreEqual("False", CheckFieldData("tblApplicationNew", "App_IsSafaiKar", " where id=1"))

        Assert.IsFalse(checkTBLExist("tblPrintMarjinSetting"))
        CheckMarjinTableAndAdd()
        CheckMarjinTableAndAdd()
        Assert.IsTrue(checkTBLExist("tblPrintMarjinSetting"))
        Assert.IsTrue(CheckColumnExist("PRINT_PAGENAME", "tblPrintMarjinSetting"))
    End Sub

    <Test>
    Public Sub LoadSettings_ReadsTblConfigAndSetsTheFonts()
        LoadSettings()
        Assert.IsTrue(ISTip)
        Assert.AreEqual("टीप", Namuna8Tip)
        Assert.AreEqual(1, GharDiwaIndex)
        Assert.AreEqual(0, DiwaArogyaOnKhaliJaga)
        Assert.AreEqual("1", DiwaArogyaOnManora)
        Assert.IsTrue(isAutoCalcTotalJaga)
        Assert.AreEqual(1, FormulaNumber)
        Assert.AreEqual(0, LanguageSupport)
        Assert.AreEqual("Kruti Dev 016", DefFont)
        Assert.AreEqual("Arial Unicode MS", DefFontMV)
    End Sub

End Class
