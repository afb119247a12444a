Imports System.Data.OleDb
Public Class frmTransferEntries
    ' Utility › Modify Enty: moves the ticked Namuna 8 entries of one village to another village.
    ' They take the next serials there, and their Namuna 9 rows go with them.

    Private Sub frmTransferEntries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbFromVillage, "Village_Name", True)
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbToVillage, "Village_Name", True)
        If cmbFromVillage.Items.Count > 0 Then
            cmbFromVillage.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        ConnectToDatabase()
        Dim dataadapter As New OleDbDataAdapter("SELECT id, App_SrNo, App_PropertyNo, App_Name, App_BhogwatdarName FROM tblApplicationNew WHERE App_Village = ? order by App_SrNo Asc", cnn)
        dataadapter.SelectCommand.Parameters.AddWithValue("App_Village", cmbFromVillage.Text)
        Dim table As New DataTable
        dataadapter.Fill(table)
        DisconnectDatabase()
        dg1.DataSource = table
        ' The tick column goes in front of the data columns, which stay read-only.
        If dg1.Columns("chk") Is Nothing Then
            Dim Chk As New DataGridViewCheckBoxColumn
            Chk.HeaderText = ""
            Chk.Width = 20
            Chk.Name = "chk"
            dg1.Columns.Insert(0, Chk)
        End If
        For Each column As DataGridViewColumn In dg1.Columns
            column.ReadOnly = (column.Name <> "chk")
        Next
        dg1.Columns("id").Visible = False
        dg1.Columns("App_SrNo").HeaderText = "अ.क्र."
        dg1.Columns("App_PropertyNo").HeaderText = "मा. क्रमांक"
        dg1.Columns("App_Name").HeaderText = "मा. धारकाचे नाव"
        dg1.Columns("App_BhogwatdarName").HeaderText = "भोगवटदार"
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        If cmbToVillage.Text = "" Or cmbToVillage.Text = cmbFromVillage.Text Then
            MsgBox("कृपया नोंदी ज्या गावात न्यायच्या आहेत ते दुसरे गाव निवडा !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        dg1.EndEdit()
        ConnectToDatabase()
        ' New serials continue after the last serial of the village the entries go to.
        Dim cmd As New OleDbCommand("Select max(App_SrNo) from tblApplicationNew where App_Village=?", cnn)
        cmd.Parameters.AddWithValue("@tmpVillage", cmbToVillage.Text)
        Dim lastSrNo As Object = cmd.ExecuteScalar
        Dim newSrNo As Integer = 0
        If Not IsDBNull(lastSrNo) And Not lastSrNo Is Nothing Then newSrNo = CInt(lastSrNo)
        Dim moved As Integer = 0
        For Each row As DataGridViewRow In dg1.Rows
            If CBool(row.Cells("chk").Value) Then
                newSrNo = newSrNo + 1
                Dim tmpID As Integer = row.Cells("id").Value
                cmd = New OleDbCommand("Update tblApplicationNew set App_Village=?,App_SrNo=?,App_SRID=?,App_ID=?,App_1=? where id=?", cnn)
                With cmd.Parameters
                    .AddWithValue("@tmpVillage", cmbToVillage.Text)
                    .AddWithValue("@tmpSrNo", newSrNo)
                    .AddWithValue("@tmpSRID", CStr(newSrNo))
                    .AddWithValue("@tmpAppID", CStr(newSrNo))
                    .AddWithValue("@tmpApp1", CStr(newSrNo))
                    .AddWithValue("@tmpID", tmpID)
                End With
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("Update tblNamuna9YrWise set N9_VILLAGENAME=? where N9_N8ID=?", cnn)
                cmd.Parameters.AddWithValue("@tmpVillage", cmbToVillage.Text)
                cmd.Parameters.AddWithValue("@tmpN8ID", tmpID)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("Update tblConstDetails set Const_AppID=? where C_ID=?", cnn)
                cmd.Parameters.AddWithValue("@tmpAppID", CStr(newSrNo))
                cmd.Parameters.AddWithValue("@tmpCID", tmpID)
                cmd.ExecuteNonQuery()
                moved = moved + 1
            End If
        Next
        DisconnectDatabase()
        MsgBox(moved & " नोंदी " & cmbToVillage.Text & " मध्ये स्थलांतरित करण्यात आल्या आहेत, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
        btnShow_Click(sender, e)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
