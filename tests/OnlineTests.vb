Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' The online jobs, run as a user runs them, against the stand-ins: the online SQL Server (its
''' catalogs are SQLite files in a folder of this run, EGRAMSEVAK_ONLINE_DB_DIR) and the SMS gateway
''' (stubs/SmsGateway on a free loopback port, EGRAMSEVAK_SMS_URL). Start from frmSplash, open the
''' form from its MDI menu, fill it in, click; the data must be in the online tables, the local
''' receipts or the gateway. One test per job.
''' </summary>
<TestFixture, RequiresThread(Threading.ApartmentState.STA)>
Public Class OnlineTests
    Shared onlineDir As String
    Shared gateway As SmsGateway
    Shared savedOnlineDir As String, savedSmsUrl As String

    ' The GP id a new database has (the demo's): the online jobs run under it.
    Const GPID As String = "101145", Gram As String = "सावरगाव", Taluka As String = "अकोला", District As String = "अकोला"
    ' The third village is kept for the Namuna 8 entry saved by a test.
    Shared ReadOnly Villages As String() = {"सावरगाव", "पिंपरी", "नांदगाव"}
    Const GPMobile As String = "9822012345", OtpText As String = "EGramsevakPro OTP: "
    ' The financial year frmSplash selects, which the Namuna 9 rows below are for.
    Shared ReadOnly Year As String = If(Now.Month >= 4, Now.Year, Now.Year - 1) & "-" & (If(Now.Month >= 4, Now.Year, Now.Year - 1) + 1)

    ''' <summary>Rows of the online stand-in's catalog dalriLin (the program's online database).</summary>
    Shared Function Online(sql As String) As DataTable
        Using con As New SqliteConnection("Data Source=" & Path.Combine(onlineDir, "dalriLin.db"))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                Dim dt As New DataTable()
                dt.Load(cmd.ExecuteReader())
                Return dt
            End Using
        End Using
    End Function

    Shared Sub OnlineExec(sql As String)
        Using con As New SqliteConnection("Data Source=" & Path.Combine(onlineDir, "dalriLin.db"))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Shared Function LocalId(propertyNo As String) As Integer
        Return CInt(EGramsevakPro.CheckFieldData("tblApplicationNew", "id", " where App_PropertyNo='" & propertyNo & "'"))
    End Function

    ''' <summary>
    ''' The online database in a folder of this run, made by the program's own connection, with the
    ''' registration the server keeps for this panchayat; the SMS gateway on a free loopback port.
    ''' </summary>
    <OneTimeSetUp>
    Public Sub StartServers()
        savedOnlineDir = Environment.GetEnvironmentVariable("EGRAMSEVAK_ONLINE_DB_DIR")
        savedSmsUrl = Environment.GetEnvironmentVariable("EGRAMSEVAK_SMS_URL")
        onlineDir = Path.Combine(Path.GetTempPath(), "egs-online-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("EGRAMSEVAK_ONLINE_DB_DIR", onlineDir)
        EGramsevakPro.ConnectToOnlineDB()
        EGramsevakPro.DisconnectToOnlineDB()
        OnlineExec("insert into tblGPRegistrationDetails(Reg_GPID,Reg_SMSAcUserID,Reg_GPContactName,Reg_GPContactNumber) values ('" & GPID & "','SMSKEY-77','सुरेश ग्रामसेवक','" & GPMobile & "')")

        Dim url As String = "http://127.0.0.1:" & FreePort() & "/sendsms"
        Environment.SetEnvironmentVariable("EGRAMSEVAK_SMS_URL", url)
        gateway = New SmsGateway(url)
    End Sub

    Shared Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    <OneTimeTearDown>
    Public Sub StopServers()
        gateway.Dispose()
        EGramsevakPro.DisconnectToOnlineDB()
        Directory.Delete(onlineDir, True)
        Environment.SetEnvironmentVariable("EGRAMSEVAK_ONLINE_DB_DIR", savedOnlineDir)
        Environment.SetEnvironmentVariable("EGRAMSEVAK_SMS_URL", savedSmsUrl)
    End Sub

    ''' <summary>
    ''' A fresh database with the panchayat (the GP id it comes with, its mobile, OTP login on),
    ''' its location masters and three villages, three Namuna 8 entries with their owners' mobile
    ''' numbers and their Namuna 9 dues for the year, then the program from frmSplash: the OTP
    ''' reaches the gateway and is typed into the box that asks for it.
    ''' </summary>
    <SetUp>
    Public Sub StartProgram()
        CloseMessageBoxes()
        If DefaultForm("MDI").Visible Then Return
        Dim dir As String = TestDatabase.Fresh()
        TestDatabase.Exec(dir, "update tblGPSetting set GP_Gram='" & Gram & "',GP_Taluka='" & Taluka & "',GP_District='" & District & "',GP_Sun1='2024-2025',GP_Sun2='2025-2026',GP_Mobile='" & GPMobile & "',GP_OTPLogin=1 where ID=1")
        TestDatabase.Exec(dir, "insert into tblDistrictMaster(District_ID,District_Name) values (1,'" & District & "')")
        TestDatabase.Exec(dir, "insert into tblTalukaMaster(Taluka_ID,Taluka_Name,Taluka_District) values (1,'" & Taluka & "','" & District & "')")
        TestDatabase.Exec(dir, "insert into tblGram(Gram_ID,Gram_Name,Gram_Taluka,Gram_District) values (1,'" & Gram & "','" & Taluka & "','" & District & "')")
        ' A house rate, so Namuna 8's tax table has something to work out.
        TestDatabase.Exec(dir, "update tblConstructionRate set Rate_ConstructionRate=2, Rate_Kimat=1000 where Rate_ID=1")
        For i = 0 To Villages.Length - 1
            TestDatabase.Exec(dir, "insert into tblVillageMaster(Village_ID,Village_Name,Village_Gram,Village_Taluka,Village_District) values (" & i + 1 & ",'" & EGramsevakPro.EncodeString(Villages(i)) & "','" & EGramsevakPro.EncodeString(Gram) & "','" & EGramsevakPro.EncodeString(Taluka) & "','" & EGramsevakPro.EncodeString(District) & "')")
        Next
        TestDatabase.Exec(dir, "insert into tblApplicationNew(App_SrNo,App_Village,App_PropertyNo,App_Name,App_WifeName,App_BhogwatdarName,App_MobileNumber,App_21_Total1) values " &
            "(1,'" & Villages(0) & "','101','रामराव पाटील','सीता','रामराव पाटील','9876543210','185')," &
            "(2,'" & Villages(0) & "','102','शाम जाधव','राधा','शाम जाधव','98765','285')," &
            "(1,'" & Villages(1) & "','201','हरी पवार','गीता','हरी पवार','9123456780','405')")
        ' Dues of the year: house, light, health, water, cleaning, then the total.
        For Each d In {({"101", "100", "20", "10", "50", "5", "185"}), ({"102", "200", "20", "10", "50", "5", "285"}), ({"201", "300", "30", "15", "60", "0", "405"})}
            TestDatabase.Exec(dir, "insert into tblNamuna9YrWise(N9_N8ID,N9_FYR,N9_CHALUGHAR,N9_TOTALGHAR,N9_CHALUDIWA,N9_TOTALDIWA,N9_CHALUHELTH,N9_TOTALHELTH,N9_CHALUWater,N9_TOTALWater,N9_CHALUSafail,N9_TOTALSafai,N9_AllTotal) " &
                "select id,'" & Year & "'," & d(1) & "," & d(1) & "," & d(2) & "," & d(2) & "," & d(3) & "," & d(3) & "," & d(4) & "," & d(4) & "," & d(5) & "," & d(5) & "," & d(6) & " from tblApplicationNew where App_PropertyNo='" & d(0) & "'")
        Next
        ' The OTP box is modal; this types into it the OTP the gateway got.
        Dim otpTyper As New Timer With {.Interval = 200}
        AddHandler otpTyper.Tick, Sub()
                                      For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Text = "OTP" AndAlso x.AcceptButton IsNot Nothing).ToList
                                          Dim otp = gateway.Messages.Last(Function(m) m.Mobile = GPMobile AndAlso m.Text.StartsWith(OtpText))
                                          f.Controls.OfType(Of TextBox).First.Text = otp.Text.Substring(OtpText.Length)
                                          f.AcceptButton.PerformClick()
                                      Next
                                  End Sub
        otpTyper.Start()
        Driver.StartProgram()
        otpTyper.Stop()
    End Sub

    ''' <summary>
    ''' ENTRY › ऑनलाईन डाटा अपडेट: the GP tab is prefilled from the registration, the contact and
    ''' payment details are saved to tblGPMaster; on the property tab the village's entries are
    ''' shown and uploaded with the year's dues into TblPropertyMaster and tblTaxInformationDetails,
    ''' and flagged uploaded locally; a second upload updates the property and sends no dues again.
    ''' </summary>
    <Test>
    Public Sub ProfileAndPropertiesUploadToTheOnlineTables()
        Dim frm As Form = OpenFromMenu("mnuOnlineDataUpdate", "frmUpdateOnlineDB")
        Dim tabs = CType(Find(frm, "TabControl1"), TabControl)
        tabs.SelectedTab = CType(Find(frm, "tbGPDetails"), TabPage)
        Assert.That(Find(frm, "txtContactPersonNAme").Text, [Is].EqualTo("सुरेश ग्रामसेवक"), "the contact comes from the online registration")
        Find(frm, "txtContactPersonNAme").Text = "सुरेश पाटील"
        Assert.That(Find(frm, "txtMobileNumber").Text, [Is].EqualTo(GPMobile))
        Find(frm, "txtMobileNumber").Text = "9822098220"
        Find(frm, "txtUPIID").Text = "savargaon@upi"
        Find(frm, "txtAcDetails").Text = "SBI 000123456789 IFSC SBIN0000123"
        Click(frm, "btnUpdateData")
        Dim gp As DataTable = Online("select * from tblGPMaster")
        Assert.That(gp.Rows.Count, [Is].EqualTo(1))
        Dim row As DataRow = gp.Rows(0)
        Assert.That(row("GP_REGISTRATIONID"), [Is].EqualTo(GPID))
        Assert.That(row("GP_NAME"), [Is].EqualTo(Gram))
        Assert.That(row("GP_TALUKA"), [Is].EqualTo(Taluka))
        Assert.That(row("GP_CONTACTPERSON"), [Is].EqualTo("सुरेश पाटील"))
        Assert.That(row("GP_CONTACTNO"), [Is].EqualTo("9822098220"))
        Assert.That(row("GP_SMSAUTHKEY"), [Is].EqualTo("SMSKEY-77"))
        Assert.That(row("GP_UPIID"), [Is].EqualTo("savargaon@upi"))
        Assert.That(row("GP_ACNUMBER"), [Is].EqualTo("SBI 000123456789 IFSC SBIN0000123"))

        ' The saved profile is what the form shows next time, and saving again updates it.
        Find(frm, "txtUPIID").Text = "savargaon.gp@upi"
        Click(frm, "btnUpdateData")
        gp = Online("select * from tblGPMaster")
        Assert.That(gp.Rows.Count, [Is].EqualTo(1))
        Assert.That(gp.Rows(0)("GP_UPIID"), [Is].EqualTo("savargaon.gp@upi"))

        tabs.SelectedTab = CType(Find(frm, "tblPropDetails"), TabPage)
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedItem = Villages(0)
        CType(Find(frm, "cmbSal"), ComboBox).SelectedItem = Year
        Click(frm, "btnShowImg")
        Assert.That(CType(Find(frm, "dgData"), DataGridView).Rows.Count, [Is].EqualTo(2), "the village's two entries are listed")
        Click(frm, "btnUpload")

        ' The other tests put properties of the second village online; this one uploads the first's.
        Dim ids As String = LocalId("101") & "," & LocalId("102")
        Dim props As DataTable = Online("select * from TblPropertyMaster where PROP_LOCALDBID in (" & ids & ") order by PROP_LOCALDBSRNO")
        Assert.That(props.Rows.Count, [Is].EqualTo(2))
        Assert.That(props.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PROP_OWNERNAME"))), [Is].EqualTo({"रामराव पाटील", "शाम जाधव"}))
        Assert.That(CInt(props.Rows(0)("PROP_LOCALDBID")), [Is].EqualTo(LocalId("101")))
        Assert.That(props.Rows(0)("PROP_GPREGID"), [Is].EqualTo(GPID))
        Assert.That(props.Rows(0)("PROP_PROPNO"), [Is].EqualTo("101"))
        Assert.That(props.Rows(0)("PROP_MOBNO"), [Is].EqualTo("9876543210"))
        Assert.That(props.Rows(0)("PROP_WIFENAME"), [Is].EqualTo("सीता"))
        Assert.That(CInt(props.Rows(0)("PROP_VILLAGEID")), [Is].EqualTo(1))
        Dim taxes As DataTable = Online("select * from tblTaxInformationDetails where TAX_LOCALDBID in (" & ids & ") order by TAX_LOCALDBID")
        Assert.That(taxes.Rows.Count, [Is].EqualTo(2))
        Assert.That(taxes.Rows(0)("TAX_YEAR"), [Is].EqualTo(Year))
        Assert.That(CInt(taxes.Rows(0)("TAX_PROPERTYID")), [Is].EqualTo(CInt(props.Rows(0)("ID"))), "the dues point at the uploaded property")
        Assert.That(CDbl(taxes.Rows(0)("TAX_EKUNGHAR")), [Is].EqualTo(100))
        Assert.That(CDbl(taxes.Rows(0)("TAX_EKUNWATER")), [Is].EqualTo(50))
        Assert.That(CDbl(taxes.Rows(0)("TAX_ALLTAXTOTAL")), [Is].EqualTo(185))
        Assert.That(CDbl(taxes.Rows(1)("TAX_ALLTAXTOTAL")), [Is].EqualTo(285))
        Assert.That(EGramsevakPro.CheckFieldData("tblApplicationNew", "App_UpdatedOnline", " where App_PropertyNo='101'"), [Is].EqualTo("True"))
        Assert.That(EGramsevakPro.CheckFieldData("tblNamuna9YrWise", "N9_UpdatedOnline", " where N9_N8ID=" & LocalId("102")), [Is].EqualTo("True"))

        ' A change of owner, uploaded again: the same online property is updated.
        EGramsevakPro.ModifyData("update tblApplicationNew set App_Name='रामराव देशमुख' where App_PropertyNo='101'")
        Click(frm, "btnShowImg")
        Click(frm, "btnUpload")
        props = Online("select * from TblPropertyMaster where PROP_LOCALDBID in (" & ids & ") order by PROP_LOCALDBSRNO")
        Assert.That(props.Rows.Count, [Is].EqualTo(2))
        Assert.That(props.Rows(0)("PROP_OWNERNAME"), [Is].EqualTo("रामराव देशमुख"))
        Assert.That(Online("select * from tblTaxInformationDetails where TAX_LOCALDBID in (" & ids & ")").Rows.Count, [Is].EqualTo(2))

        ' The online profile cannot be read: the form says so and still opens.
        frm.Close()
        OnlineExec("alter table tblGPMaster rename to tblGPMasterOld")
        Try
            frm = OpenFromMenu("mnuOnlineDataUpdate", "frmUpdateOnlineDB")
            Assert.That(frm.Cursor, [Is].EqualTo(Cursors.Arrow))
        Finally
            OnlineExec("alter table tblGPMasterOld rename to tblGPMaster")
        End Try
    End Sub

    ''' <summary>
    ''' A payment made online for an uploaded property: ENTRY › ऑनलाईन डाटा अपडेट, download tab,
    ''' Download lists it; a click on it shows the property's dues; APPROVE with a narration and
    ''' Update: the payment is confirmed online, a receipt for the dues is in tblVasuliReceipt and
    ''' the year's dues are cleared; the next download no longer lists it.
    ''' </summary>
    <Test>
    Public Sub OnlinePaymentDownloadsIsConfirmedAndReceipted()
        Dim id As Integer = LocalId("201")
        OnlineExec("insert into TblPropertyMaster(PROP_GPREGID,PROP_LOCALDBID,PROP_LOCALDBSRNO,PROP_VILLAGEID,PROP_PROPNO,PROP_OWNERNAME,PROP_ISDELETED) values ('" & GPID & "'," & id & ",1,2,'201','हरी पवार',0)")
        Dim propId As Integer = CInt(Online("select ID from TblPropertyMaster where PROP_LOCALDBID=" & id).Rows(0)(0))
        OnlineExec("insert into tblPaymentTransactionDetails(PAYMENT_RECEIPTNO,PAYMENT_GPREGID,PAYMENT_PROPID,PAYMENT_TOTALAMTPAYBLE,PAYMENT_AMOUNTPAID,PAYMENT_BALANCEAMT,PAYMENT_NARRATION,PAYMENT_MODE,PAYMENT_TRID,PAYMENT_DATE,PAYMENT_ISCONFIRMED,PAYMENT_ISDELETED,PAYMENT_YEAR) " &
                   "values ('R-17','" & GPID & "'," & propId & ",405,405,0,'घरपट्टी','UPI','UPI123456','" & Date.Today.ToString("yyyy-MM-dd") & "',0,0,'" & Year & "')")
        Dim paymentId As Integer = CInt(Online("select ID from tblPaymentTransactionDetails where PAYMENT_TRID='UPI123456'").Rows(0)(0))
        Dim receipts As Integer = EGramsevakPro.CheckTotalRecords("Select * from tblVasuliReceipt", "tblVasuliReceipt")
        ' Part of the dues is toilet tax (water 50, toilet 10); the total stays 405.
        EGramsevakPro.ModifyData("update tblNamuna9YrWise set N9_CHALUWater=50,N9_TOTALWater=50,N9_CHALUToilet=10,N9_TOTALToilet=10 where N9_N8ID=" & id)

        Dim frm As Form = OpenFromMenu("mnuOnlineDataUpdate", "frmUpdateOnlineDB")
        CType(Find(frm, "TabControl1"), TabControl).SelectedTab = CType(Find(frm, "tblDownloadData"), TabPage)
        Click(frm, "btnDownloadData")
        Dim dg = CType(Find(frm, "dgDownloadData"), DataGridView)
        Assert.That(dg.Rows.Count, [Is].EqualTo(1), "the pending payment is listed")
        Assert.That(dg.Rows(0).Cells(2).Value, [Is].EqualTo("हरी पवार"))
        Assert.That(CDbl(dg.Rows(0).Cells(6).Value), [Is].EqualTo(405))
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dg, {New DataGridViewCellEventArgs(2, 0)})
        Assert.That(Find(frm, "lblPropNo").Text, [Is].EqualTo("201"))
        Assert.That(Find(frm, "lblTotalPendingTax").Text, [Is].EqualTo("405"))
        Assert.That(Find(frm, "lblBalance").Text, [Is].EqualTo("0"))
        Assert.That(CType(Find(frm, "cmbAction"), ComboBox).Text, [Is].EqualTo("APPROVE"))
        Find(frm, "txtNArration").Text = "बँक खात्यात जमा"
        Click(frm, "btnUpdateTransaction")

        Dim payment As DataRow = Online("select * from tblPaymentTransactionDetails where ID=" & paymentId).Rows(0)
        Assert.That(CBool(payment("PAYMENT_ISCONFIRMED")), [Is].True, "the payment is confirmed online")
        Assert.That(CBool(payment("PAYMENT_ISDELETED")), [Is].False)
        Assert.That(payment("PAYMENT_CONARRATION"), [Is].EqualTo("बँक खात्यात जमा"))
        Assert.That(EGramsevakPro.CheckTotalRecords("Select * from tblVasuliReceipt", "tblVasuliReceipt"), [Is].EqualTo(receipts + 1))
        Dim where As String = " where Vasuli_N8DBID=" & id & " and Vasuli_FYR='" & Year & "'"
        Assert.That(CDbl(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_AllTotal", where)), [Is].EqualTo(405))
        Assert.That(CDbl(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_EkunGhar", where)), [Is].EqualTo(300))
        Assert.That(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_AppSRNo", where), [Is].EqualTo("1"))
        Assert.That(CDbl(EGramsevakPro.CheckFieldData("tblNamuna9YrWise", "N9_AllTotal", " where N9_N8ID=" & id)), [Is].EqualTo(0), "the year's dues are paid")
        Assert.That(CDbl(EGramsevakPro.CheckFieldData("tblNamuna9YrWise", "N9_TOTALToilet", " where N9_N8ID=" & id)), [Is].EqualTo(0), "the toilet dues are paid too")

        Click(frm, "btnDownloadData")
        Assert.That(dg.Rows.Count, [Is].EqualTo(0), "a confirmed payment is not downloaded again")

        ' The same dues paid a second time: REJECT writes no receipt.
        OnlineExec("insert into tblPaymentTransactionDetails(PAYMENT_RECEIPTNO,PAYMENT_GPREGID,PAYMENT_PROPID,PAYMENT_TOTALAMTPAYBLE,PAYMENT_AMOUNTPAID,PAYMENT_BALANCEAMT,PAYMENT_NARRATION,PAYMENT_MODE,PAYMENT_TRID,PAYMENT_DATE,PAYMENT_ISCONFIRMED,PAYMENT_ISDELETED,PAYMENT_YEAR) " &
                   "values ('R-18','" & GPID & "'," & propId & ",405,405,0,'घरपट्टी','UPI','UPI654321','" & Date.Today.ToString("yyyy-MM-dd") & "',0,0,'" & Year & "')")
        Click(frm, "btnDownloadData")
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dg, {New DataGridViewCellEventArgs(2, 0)})
        CType(Find(frm, "cmbAction"), ComboBox).SelectedIndex = 1
        Click(frm, "btnUpdateTransaction")
        Assert.That(EGramsevakPro.CheckTotalRecords("Select * from tblVasuliReceipt", "tblVasuliReceipt"), [Is].EqualTo(receipts + 1), "a rejected payment is not receipted")
    End Sub

    ''' <summary>
    ''' Payments debited online (tblDebitedPaymentDetails): ENTRY › Sync Data Online, Start;
    ''' DataTransfer copies this panchayat's into tblVasuliReceipt and marks them taken online; a
    ''' second run copies nothing twice.
    ''' </summary>
    <Test>
    Public Sub DebitedPaymentsTransferIntoTheLocalReceipts()
        Dim id As Integer = LocalId("102")
        OnlineExec("insert into tblDebitedPaymentDetails(PAYMENT_ID,PAYMENT_GPID,PAYMENT_IS_SHRINKED,PAYMENT_RECEIPTNO,PAYMENT_DATE,PAYMENT_FYR,PAYMENT_LOCALDBID,PAYMENT_PAYMENTDETAILSID," &
                   "PAYMENT_PENDINGGHAR,PAYMENT_DAND,PAYMENT_CHALUGHAR,PAYMENT_TOTAL,PAYMENT_CHALUDIWA,PAYMENT_TOTALDIWA,PAYMENT_CHALUHEALTH,PAYMENT_TOTALHEALTH,PAYMENT_CHALUWATER,PAYMENT_TOTALWATER,PAYMENT_CHALUSAFAIKAR,PAYMENT_TOTALSAFAIKAR,PAYMENT_ALLTOTAL,PAYMENT_ISDELETED,PAYMENT_RECEIPTBOOKNO,PAYMENT_DISCOUNT,PAYMENT_ISONLINE) " &
                   "values (5001,'" & GPID & "',0,91,'" & Date.Today.ToString("yyyy-MM-dd") & "','" & Year & "'," & id & ",'PAY-5001',0,0,200,200,20,20,10,10,50,50,5,5,285,0,'B-3','0',1)," &
                   "(5002,'OTHERGP',0,92,'" & Date.Today.ToString("yyyy-MM-dd") & "','" & Year & "',1,'PAY-5002',0,0,1,1,0,0,0,0,0,0,0,0,1,0,'B-9','0',1)")
        ' The menu item is disabled in the designer (a click does nothing), so its handler is run.
        Dim mdi As Form = DefaultForm("MDI")
        mdi.GetType.GetMethod("SYNCHRONISEToolStripMenuItem_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mdi, {Nothing, EventArgs.Empty})
        Dim frm As Form = DefaultForm("FrmSyncData")
        Assert.That(frm.Visible AndAlso frm.MdiParent Is mdi, "FrmSyncData opens inside MDI")
        Click(frm, "btnStart")
        Assert.That(Find(frm, "lblStatus").Text, [Is].EqualTo("1 / 1"), "only this panchayat's payment is transferred")
        Dim where As String = " where Vasuli_OnlineTblID=5001"
        Assert.That(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_N8DBID", where), [Is].EqualTo(CStr(id)))
        Assert.That(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_ID", where), [Is].EqualTo("91"))
        Assert.That(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_FYR", where), [Is].EqualTo(Year))
        Assert.That(CDbl(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_EkunGhar", where)), [Is].EqualTo(200))
        Assert.That(CDbl(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_AllTotal", where)), [Is].EqualTo(285))
        Assert.That(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_PAYMENTDETAILSID", where), [Is].EqualTo("PAY-5001"))
        Assert.That(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_ISONLINE", where), [Is].EqualTo("True"))
        Assert.That(CBool(Online("select PAYMENT_IS_SHRINKED from tblDebitedPaymentDetails where PAYMENT_ID=5001").Rows(0)(0)), [Is].True, "the payment is marked taken online")
        Assert.That(CBool(Online("select PAYMENT_IS_SHRINKED from tblDebitedPaymentDetails where PAYMENT_ID=5002").Rows(0)(0)), [Is].False)

        ' Put back as not taken (as after a failed run): the receipt is only flagged, not copied twice.
        OnlineExec("update tblDebitedPaymentDetails set PAYMENT_IS_SHRINKED=0 where PAYMENT_ID=5001")
        Click(frm, "btnStart")
        Assert.That(EGramsevakPro.CheckTotalRecords("Select * from tblVasuliReceipt where Vasuli_OnlineTblID=5001", "tblVasuliReceipt"), [Is].EqualTo(1))
        Assert.That(EGramsevakPro.CheckFieldData("tblVasuliReceipt", "Vasuli_IS_SHRINKED", where), [Is].EqualTo("True"))
        Click(frm, "btnClose")
    End Sub

    ''' <summary>
    ''' ENTRY › एस एम एस अलर्ट: the village's owners are shown, the tax notice is made for each and
    ''' sent; the gateway receives each owner's notice with his tax, and a number too short to be a
    ''' mobile is not sent.
    ''' </summary>
    <Test>
    Public Sub SmsAlertReachesTheGatewayWithItsText()
        Dim before As Integer = gateway.Messages.Count
        Dim frm As Form = OpenFromMenu("एसएमएसअलरटToolStripMenuItem", "frmSMSAlert")
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedItem = Villages(0)
        Click(frm, "btnShowImg")
        Dim dg = CType(Find(frm, "dg"), DataGridView)
        Assert.That(dg.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(2))
        CType(Find(frm, "rdTaxSuchna"), RadioButton).Checked = True
        Click(frm, "btnAddSMSImg")
        Click(frm, "btnSendSMSImg")

        Dim sent = gateway.Messages.Skip(before).ToList
        Assert.That(sent.Count, [Is].EqualTo(1), "one message for the one valid mobile number")
        Assert.That(sent(0).Mobile, [Is].EqualTo("9876543210"))
        Assert.That(sent(0).Text, [Is].EqualTo("नमस्कार आपला चालू वर्षाचा एकूण कर रु.185 आहे. तरी सदर कर लवकर जमा करून सहकार्य करावे हि विनंती. धन्यवाद!"))
        Assert.That(dg.Rows(0).Cells("colSMSSTatus").Value, [Is].EqualTo("पाठविण्यात आला.."))
        Assert.That(dg.Rows(1).Cells("colSMSSTatus").Value, [Is].EqualTo("मोबाईल नंबर तपासा"))

        ' A message of the user's own, to the same owners.
        CType(Find(frm, "rdOtherSMS"), RadioButton).Checked = True
        Find(frm, "txtSMSBody").Text = "ग्रामसभा रविवारी सकाळी १० वाजता आहे."
        Click(frm, "btnAddSMSImg")
        Click(frm, "btnSendSMSImg")
        sent = gateway.Messages.Skip(before).ToList
        Assert.That(sent.Count, [Is].EqualTo(2))
        Assert.That(sent(1).Mobile, [Is].EqualTo("9876543210"))
        Assert.That(sent(1).Text, [Is].EqualTo("ग्रामसभा रविवारी सकाळी १० वाजता आहे."))

        ' A new owner whose tax is not worked out yet (NULL) is listed too.
        EGramsevakPro.ModifyData("insert into tblApplicationNew(App_SrNo,App_Village,App_PropertyNo,App_Name,App_MobileNumber) values (2,'" & Villages(1) & "','202','बाबू कदम','9123400000')")
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedItem = Villages(1)
        Assert.That(Sub() Click(frm, "btnShowImg"), Throws.Nothing, "an owner without a total tax does not stop the list")
        Assert.That(dg.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(2))
        Click(frm, "btnCloseImg")
    End Sub
    ''' <summary>
    ''' With OTP login on and the OTP typed in at the start, ENTRY › नमुना ८: a new entry saved, then
    ''' updated, each sends an SMS to the panchayat's mobile with the entry's number and tax.
    ''' </summary>
    <Test>
    Public Sub Namuna8SaveAndUpdateSendSmsAfterOtpLogin()
        Assert.That(EGramsevakPro.ISOTPLogin AndAlso EGramsevakPro.ISLoggedOTP, "OTP login, with the OTP the gateway got typed in")
        Assert.That(gateway.Messages.First.Mobile, [Is].EqualTo(GPMobile))
        Assert.That(gateway.Messages.First.Text, Does.Match("^" & OtpText & "[0-9]{4}$"))
        Dim before As Integer = gateway.Messages.Count
        Dim frm As Form = OpenFromMenu("APPLICATIONFORMNEWToolStripMenuItem", "FrmApplicationFormNew")
        CType(Find(frm, "cmbVillage"), ComboBox).SelectedIndex = 2
        Click(frm, "btnNewImg")
        Find(frm, "txtNAme").Text = "गणपत शिंदे"
        Dim kind = CType(Find(frm, "cmbConstructionType"), ComboBox)
        kind.SelectedIndex = 0
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kind, {EventArgs.Empty})
        Find(frm, "txtConstructionTypeSide1").Text = "10"
        Find(frm, "txtConstructionTypeSide2").Text = "20"
        Find(frm, "txtConYear").Text = "2015"
        Click(frm, "btnAddItemsImg")
        Click(frm, "btnSaveImg")
        Dim id As String = EGramsevakPro.CheckFieldData("tblApplicationNew", "id", " where App_Name='गणपत शिंदे'")
        Assert.That(id, [Is].Not.Empty, "the entry is saved")
        Dim sr As String = Find(frm, "txtSrNo").Text, tax As String = Find(frm, "lblTotalTotal").Text
        Assert.That(Val(tax), [Is].GreaterThan(0))
        Dim sent = gateway.Messages.Skip(before).ToList
        Assert.That(sent.Count, [Is].EqualTo(1))
        Assert.That(sent(0).Mobile, [Is].EqualTo(GPMobile))
        Assert.That(sent(0).Sender, [Is].EqualTo("NORRAVO"))
        Assert.That(sent(0).Text, [Is].EqualTo("New namuna 8 entry added at no " & sr & " tax amt " & tax & " Team(NORRAVO)"))

        ' Search, pick the entry, Update.
        Click(frm, "btnNewImg")
        CType(Find(frm, "cmbVillage1"), ComboBox).SelectedItem = Villages(2)
        Click(frm, "btnSearchImg")
        Dim cmbList = CType(Find(frm, "cmbList"), ListBox)
        Assert.That(cmbList.Items.Count, [Is].EqualTo(1))
        cmbList.SelectedIndex = 0
        Find(frm, "txtWifeName").Text = "पार्वती"
        Click(frm, "btnUpdateImg")
        Assert.That(EGramsevakPro.CheckFieldData("tblApplicationNew", "App_WifeName", " where id=" & id), [Is].EqualTo("पार्वती"))
        sent = gateway.Messages.Skip(before).ToList
        Assert.That(sent.Count, [Is].EqualTo(2))
        Assert.That(sent(1).Mobile, [Is].EqualTo(GPMobile))
        Assert.That(sent(1).Text, [Is].EqualTo("Entry no " & sr & " updated Old Tax " & FormatNumber(tax, 0) & " New Tax " & FormatNumber(tax, 0) & "Team(SoftTeam)"))
        Click(frm, "btnExitImg")
    End Sub

    ''' <summary>
    ''' Utility › Online Update, EGRAMSEVAK_UPDATE_URL at a static HTTP server on this machine: the
    ''' updater is saved beside the program and started (it leaves a mark when it runs), and the
    ''' program asks to exit (Application.Exit, which closes the open forms one by one: this test
    ''' cancels their closing, so that it lives on).
    ''' </summary>
    <Test>
    Public Sub OnlineUpdateSavesAndStartsTheUpdaterAndExits()
        ' The updater served: a program that writes the mark.
        Dim mark As String = Path.Combine(onlineDir, "updater-ran")
        Dim ab = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName("EgramsevakUpdateUtility"), Emit.AssemblyBuilderAccess.Save, onlineDir)
        Dim tb = ab.DefineDynamicModule("EgramsevakUpdateUtility", "EgramsevakUpdateUtility.exe").DefineType("Updater")
        Dim main = tb.DefineMethod("Main", MethodAttributes.Public Or MethodAttributes.Static)
        Dim il = main.GetILGenerator()
        il.Emit(Emit.OpCodes.Ldstr, mark)
        il.Emit(Emit.OpCodes.Ldstr, "ran")
        il.Emit(Emit.OpCodes.Call, GetType(File).GetMethod("WriteAllText", {GetType(String), GetType(String)}))
        il.Emit(Emit.OpCodes.Ret)
        tb.CreateType()
        ab.SetEntryPoint(main)
        ab.Save("EgramsevakUpdateUtility.exe")
        Dim updater As Byte() = File.ReadAllBytes(Path.Combine(onlineDir, "EgramsevakUpdateUtility.exe"))

        Dim programDir As String = GetType(EGramsevakPro.MDI).Assembly.GetType("EGramsevakPro.My.MyProject").GetProperty("Application", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing).Info.DirectoryPath
        Dim saved As String = Path.Combine(programDir, "EgramsevakUpdateUtility.exe")
        File.Delete(saved)
        Dim url As String = "http://127.0.0.1:" & FreePort() & "/"
        Dim asked As String = "", exitAsked As Boolean = False
        Dim keepRunning As FormClosingEventHandler = Sub(s, e)
                                                         exitAsked = e.CloseReason = CloseReason.ApplicationExitCall
                                                         e.Cancel = True
                                                     End Sub
        Dim mdi As Form = DefaultForm("MDI"), open As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList
        open.ForEach(Sub(f) AddHandler f.FormClosing, keepRunning)
        Using server As New Net.HttpListener()
            server.Prefixes.Add(url)
            server.Start()
            server.BeginGetContext(Sub(ar)
                                       Dim ctx = server.EndGetContext(ar)
                                       asked = ctx.Request.Url.AbsolutePath
                                       ctx.Response.OutputStream.Write(updater, 0, updater.Length)
                                       ctx.Response.Close()
                                   End Sub, Nothing)
            Environment.SetEnvironmentVariable("EGRAMSEVAK_UPDATE_URL", url & "updates/EgramsevakUpdateUtility.exe")
            Try
                Menu("ToolUpdateApp")
                Assert.That(asked, [Is].EqualTo("/updates/EgramsevakUpdateUtility.exe"), "the updater is fetched from the set address")
                Assert.That(File.ReadAllBytes(saved), [Is].EqualTo(updater), "and saved beside the program")
                For i = 1 To 100
                    If File.Exists(mark) Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.That(File.Exists(mark), "the saved updater is started")
                Assert.That(exitAsked, "the program exits")
            Finally
                Environment.SetEnvironmentVariable("EGRAMSEVAK_UPDATE_URL", Nothing)
                open.ForEach(Sub(f) RemoveHandler f.FormClosing, keepRunning)
                File.Delete(saved)
            End Try
        End Using
    End Sub
End Class
