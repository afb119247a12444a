Imports System.Data.OleDb
Public Class frmSetEnglishDetails
    ' Utility › इंग्लिश नावे सेट करा: the English names the bilingual certificates print. Each
    ' village's English name is kept in tblVillageEnglish under the village's position in the
    ' certificate forms' village list (VillageNo); the panchayat, taluka and district in tblDakhlaGP.

    Private Sub frmSetEnglishDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same query, in the same order, as the certificate forms' Marathi village list.
        dg.Rows.Clear()
        ConnectToDatabase()
        Dim cmd As New OleDbCommand("Select * from tblVillageMaster where Village_Gram=@VarGram", cnn)
        cmd.Parameters.AddWithValue("@VarGram", EncodeString(DecodeString(varGram)))
        Dim rs As OleDbDataReader = cmd.ExecuteReader()
        Do While rs.Read()
            dg.Rows.Add(DecodeString(CStr(rs("Village_Name"))), "")
        Loop
        rs.Close()
        DisconnectDatabase()
        For i As Integer = 0 To dg.Rows.Count - 1
            dg.Rows(i).Cells(1).Value = CheckFieldData("tblVillageEnglish", "VillageName", " where VillageNo=" & i)
        Next
        txtGP.Text = CheckFieldData("tblDakhlaGP", "DakhlaGP", "")
        txtTaluka.Text = CheckFieldData("tblDakhlaGP", "DakhlaTaluka", "")
        txtDistrict.Text = CheckFieldData("tblDakhlaGP", "DakhlaDistrict", "")
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        dg.EndEdit()
        ' The certificate forms list tblVillageEnglish in table order beside the Marathi list, so
        ' the rows are written again, in village order.
        ConnectToDatabase()
        Dim cmd As New OleDbCommand("Delete from tblVillageEnglish", cnn)
        cmd.ExecuteNonQuery()
        For i As Integer = 0 To dg.Rows.Count - 1
            cmd = New OleDbCommand("Insert into tblVillageEnglish (VillageNo,VillageName)values(?,?)", cnn)
            cmd.Parameters.AddWithValue("@VillageNo", i)
            cmd.Parameters.AddWithValue("@VillageName", Trim(CStr(If(dg.Rows(i).Cells(1).Value, ""))))
            cmd.ExecuteNonQuery()
        Next
        cmd = New OleDbCommand("Delete from tblDakhlaGP", cnn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("Insert into tblDakhlaGP (DakhlaGP,DakhlaTaluka,DakhlaDistrict)values(?,?,?)", cnn)
        cmd.Parameters.AddWithValue("@DakhlaGP", txtGP.Text.Trim)
        cmd.Parameters.AddWithValue("@DakhlaTaluka", txtTaluka.Text.Trim)
        cmd.Parameters.AddWithValue("@DakhlaDistrict", txtDistrict.Text.Trim)
        cmd.ExecuteNonQuery()
        DisconnectDatabase()
        MsgBox("इंग्लिश नावे साठविण्यात आली आहेत, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
