Imports System.Reflection

''' <summary>
''' The start: frmSplash on a fresh database opens MDI, whose Load brings the database up to date;
''' DB Tools › Add RounNumber Setting adds that setting again, and ENTRY › ऑनलाईन डाटा अपडेट opens
''' when the panchayat has no village.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class StartTests

    <Test>
    Public Sub SplashOpensMDIWhoseStartupRunsTwiceOnAFreshDatabase()
        Dim dir As String = TestDatabase.Fresh()
        TestDatabase.Exec(dir, "update tblGPSetting set GP_ID='555', GP_Gram='सावरगाव', GP_Taluka='अकोला', GP_District='अकोला', GP_Sun1='2024-2025', GP_Sun2='2027-2028' where ID=1")
        TestDatabase.Exec(dir, "insert into tblVillageMaster(Village_ID,Village_Name,Village_Gram) values (1,'" & EGramsevakPro.EncodeString("पिंपरी") & "','" & EGramsevakPro.EncodeString("सावरगाव") & "')")

        Dim mdi As Form = StartProgram()
        Dim splash As Form = DefaultForm("frmSplash")
        Assert.That(mdi.Visible And Not splash.Visible, "MDI shows; the splash stays loaded, hidden")
        Assert.AreEqual("555", Find(splash, "lblGPID").Text)
        Assert.AreEqual("पिंपरी", CType(Find(splash, "cmbGao"), ComboBox).Items(0))
        Assert.AreEqual("पिंपरी", CType(Find(mdi, "cmbVillage"), ComboBox).Items(0))
        Assert.AreEqual("सावरगाव", EGramsevakPro.DecodeString(EGramsevakPro.varGram))
        Assert.AreEqual(CType(Find(splash, "ComboBox1"), ComboBox).Text, EGramsevakPro.FinYEar)
        ' No OTP login: the MASTER menu is open.
        Assert.That(mdi.Controls.OfType(Of MenuStrip).First.Items.Find("MASTERToolStripMenuItem", True)(0).Enabled)
        ' The seeded settings row, read through the program's connection; the columns MDI adds itself.
        Assert.AreEqual("1", EGramsevakPro.CheckFieldData("tblConfig", "Setting_LangSupport", " where Setting_ID=1"))
        Assert.That(EGramsevakPro.CheckColumnExist("App_FixTax", "tblApplicationNew") And EGramsevakPro.CheckColumnExist("Setting_RoundNumber", "tblConfig"))

        ' A second start on the same database runs every start-up routine again without error.
        mdi.GetType.GetMethod("MDI_Load", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mdi, {mdi, EventArgs.Empty})
        EGramsevakPro.ConnectToDatabase()
        Assert.AreEqual(1, EGramsevakPro.cnn.GetSchema("Columns", {Nothing, Nothing, "tblApplicationNew", "App_FixTax"}).Rows.Count)

        TestDatabase.Exec(dir, "alter table tblConfig drop column Setting_RoundNumber")
        Assert.That(EGramsevakPro.CheckColumnExist("Setting_RoundNumber", "tblConfig"), [Is].False)
        Menu("AddToolStripMenuItem")
        Assert.AreEqual("True", EGramsevakPro.CheckFieldData("tblConfig", "Setting_RoundNumber", " where Setting_ID=1"))

        TestDatabase.Exec(dir, "delete from tblVillageMaster")
        Dim online As Form = OpenFromMenu("mnuOnlineDataUpdate", "frmUpdateOnlineDB")
        Assert.AreEqual(0, CType(Find(online, "cmbVillage"), ComboBox).Items.Count)
        online.Close()
    End Sub
End Class
