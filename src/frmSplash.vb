Public Class frmSplash
    ' The start screen. It shows the panchayat's identity (kept by frmUpdateGPSetting in
    ' tblGPSetting), the financial years and the villages; going on sets the session globals,
    ' opens MDI and hides this form, which stays loaded because the other forms read it.

    Private Sub frmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectToDatabase()
        lblGPID.Text = CheckFieldData("tblGPSetting", "GP_ID", " where ID=1")
        lblGram.Text = CheckFieldData("tblGPSetting", "GP_Gram", " where ID=1")
        lblTaluka.Text = CheckFieldData("tblGPSetting", "GP_Taluka", " where ID=1")
        lblDistrict.Text = CheckFieldData("tblGPSetting", "GP_District", " where ID=1")
        txtSun1.Text = CheckFieldData("tblGPSetting", "GP_Sun1", " where ID=1")
        txtSun2.Text = CheckFieldData("tblGPSetting", "GP_Sun2", " where ID=1")

        ' Financial years run April to March; the current one is selected.
        Dim curYear As Integer = If(Now.Month >= 4, Now.Year, Now.Year - 1)
        ComboBox1.Items.Clear()
        For y As Integer = 2010 To curYear + 1
            ComboBox1.Items.Add(y & "-" & (y + 1))
        Next
        ComboBox1.Text = curYear & "-" & (curYear + 1)

        varGram = EncodeString(lblGram.Text)
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbGao, "Village_Name", True)
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        ' A password set through MASTER › पासवर्ड बदला is asked for first; a wrong one opens nothing.
        Dim pwd As String = CheckFieldData("tblGPSetting", "GP_Password", " where ID=1")
        If pwd <> "" AndAlso InputBox("पासवर्ड टाका", "पासवर्ड") <> pwd Then
            MsgBox("आपण चुकीचा पासवर्ड टाकताय, आपण समोर जाऊ शकत नाही ", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            Exit Sub
        End If
        varGram = EncodeString(lblGram.Text)
        VarTaluka = EncodeString(lblTaluka.Text)
        VarDist = EncodeString(lblDistrict.Text)
        FinYEar = ComboBox1.Text
        GPMobile = CheckFieldData("tblGPSetting", "GP_Mobile", " where ID=1")

        ' With OTP login on, a one-time code goes to the panchayat's mobile; a session whose code
        ' is not confirmed runs restricted (MDI and frmNamuna9 read the two flags).
        ISOTPLogin = CheckFieldData("tblGPSetting", "GP_OTPLogin", " where ID=1") = "True"
        ISLoggedOTP = False
        If ISOTPLogin Then
            Dim otp As String = New Random().Next(1000, 10000).ToString
            SendSMS1(GPMobile, "EGramsevakPro OTP: " & otp, SMSSenderName)
            ISLoggedOTP = (InputBox("मोबाईलवर आलेला OTP टाका", "OTP") = otp)
        End If

        LoadSettings()
        MDI.Show()
        Me.Hide()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        End
    End Sub
End Class
