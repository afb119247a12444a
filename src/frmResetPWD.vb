Imports System.Data.OleDb
Public Class frmResetPWD
    ' MASTER › पासवर्ड बदला: the password frmSplash asks for at the start, kept plain in the
    ' panchayat's settings row (tblGPSetting.GP_Password, ID=1); empty means none is asked.

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtOldPWD.Text <> CheckFieldData("tblGPSetting", "GP_Password", " where ID=1") Then
            MsgBox("आपण चुकीचा जुना पासवर्ड टाकताय, पासवर्ड बदलता येणार नाही !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            txtOldPWD.Select()
            Exit Sub
        End If
        If txtNewPWD.Text <> txtConfirmPWD.Text Then
            MsgBox("नवीन पासवर्ड जुळत नाहीत, कृपया पुन्हा टाका !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
            txtConfirmPWD.Select()
            Exit Sub
        End If
        ConnectToDatabase()
        Dim cmd As New OleDbCommand("Update tblGPSetting set GP_Password=? where ID=1", cnn)
        cmd.Parameters.AddWithValue("@GP_Password", txtNewPWD.Text)
        cmd.ExecuteNonQuery()
        DisconnectDatabase()
        MsgBox("पासवर्ड बदलण्यात आला आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
