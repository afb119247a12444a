Imports System.Data.OleDb
Public Class frmUpdateGPSetting
    ' Utility › UPDATE GP SETTING: the panchayat's identity and settings that frmSplash shows, kept in
    ' the one row of tblGPSetting (ID=1). The GP ID is the registration the online server knows the
    ' panchayat by, so it is shown here but not changed.

    Private Sub frmUpdateGPSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblGPID.Text = CheckFieldData("tblGPSetting", "GP_ID", " where ID=1")
        txtGram.Text = CheckFieldData("tblGPSetting", "GP_Gram", " where ID=1")
        txtTaluka.Text = CheckFieldData("tblGPSetting", "GP_Taluka", " where ID=1")
        txtDistrict.Text = CheckFieldData("tblGPSetting", "GP_District", " where ID=1")
        txtSun1.Text = CheckFieldData("tblGPSetting", "GP_Sun1", " where ID=1")
        txtSun2.Text = CheckFieldData("tblGPSetting", "GP_Sun2", " where ID=1")
        txtMobile.Text = CheckFieldData("tblGPSetting", "GP_Mobile", " where ID=1")
        cbOTPLogin.Checked = (CheckFieldData("tblGPSetting", "GP_OTPLogin", " where ID=1") = "True")
        ' A session whose OTP is not confirmed runs restricted (MDI shuts MASTER for it); it may not
        ' send the OTP to another mobile or switch the OTP login off.
        txtMobile.Enabled = Not (ISOTPLogin And Not ISLoggedOTP)
        cbOTPLogin.Enabled = Not (ISOTPLogin And Not ISLoggedOTP)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ConnectToDatabase()
        Dim cmd As New OleDbCommand("Update tblGPSetting set GP_Gram=?,GP_Taluka=?,GP_District=?,GP_Sun1=?,GP_Sun2=?,GP_Mobile=?,GP_OTPLogin=? where ID=1", cnn)
        With cmd.Parameters
            .AddWithValue("@GP_Gram", txtGram.Text.Trim)
            .AddWithValue("@GP_Taluka", txtTaluka.Text.Trim)
            .AddWithValue("@GP_District", txtDistrict.Text.Trim)
            .AddWithValue("@GP_Sun1", txtSun1.Text)
            .AddWithValue("@GP_Sun2", txtSun2.Text)
            .AddWithValue("@GP_Mobile", txtMobile.Text.Trim)
            .AddWithValue("@GP_OTPLogin", cbOTPLogin.Checked)
        End With
        cmd.ExecuteNonQuery()
        DisconnectDatabase()

        ' The running session reads the identity from frmSplash and from the globals set from it.
        frmSplash.lblGram.Text = txtGram.Text.Trim
        frmSplash.lblTaluka.Text = txtTaluka.Text.Trim
        frmSplash.lblDistrict.Text = txtDistrict.Text.Trim
        frmSplash.txtSun1.Text = txtSun1.Text
        frmSplash.txtSun2.Text = txtSun2.Text
        varGram = EncodeString(frmSplash.lblGram.Text)
        VarTaluka = EncodeString(frmSplash.lblTaluka.Text)
        VarDist = EncodeString(frmSplash.lblDistrict.Text)
        GPMobile = txtMobile.Text.Trim
        MsgBox("ग्रामपंचायत सेटिंग साठविण्यात आली आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
