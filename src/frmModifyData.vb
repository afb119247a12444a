Imports System.Data.OleDb
Public Class frmModifyData
    ' ENTRY › MODIFY ENTRY: the Namuna 8 entries of a village in a grid; names, property numbers
    ' and mobile numbers changed there are written back on Save.
    Dim table As DataTable

    Private Sub frmModifyData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        ConnectToDatabase()
        Dim dataadapter As New OleDbDataAdapter("SELECT id, App_SrNo, App_PropertyNo, App_Name, App_WifeName, App_BhogwatdarName, App_MobileNumber FROM tblApplicationNew WHERE App_Village = ? order by App_SrNo Asc", cnn)
        dataadapter.SelectCommand.Parameters.AddWithValue("App_Village", cmbVillage.Text)
        table = New DataTable
        dataadapter.Fill(table)
        DisconnectDatabase()
        dg1.DataSource = table
        dg1.Columns("id").Visible = False
        dg1.Columns("App_SrNo").ReadOnly = True
        dg1.Columns("App_SrNo").HeaderText = "अ.क्र."
        dg1.Columns("App_PropertyNo").HeaderText = "मा. क्रमांक"
        dg1.Columns("App_Name").HeaderText = "मा. धारकाचे नाव"
        dg1.Columns("App_WifeName").HeaderText = "पत्नीचे नाव"
        dg1.Columns("App_BhogwatdarName").HeaderText = "भोगवटदार"
        dg1.Columns("App_MobileNumber").HeaderText = "मोबाईल नंबर"
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If table Is Nothing Then Exit Sub
        ' Ends the edit of the cell and of its row, so the row's changes are in the table.
        dg1.EndEdit()
        Me.BindingContext(table).EndCurrentEdit()
        Dim changed As Integer = 0
        ConnectToDatabase()
        For Each row As DataRow In table.Rows
            If row.RowState = DataRowState.Modified Then
                ' App_4, App_5 and App_6 are the property number, name and occupier as the register
                ' prints them; they are kept in step with the columns they copy.
                Dim cmd As New OleDbCommand("Update tblApplicationNew set App_PropertyNo=?,App_Name=?,App_WifeName=?,App_BhogwatdarName=?,App_MobileNumber=?,App_4=?,App_5=?,App_6=? where id=?", cnn)
                With cmd.Parameters
                    .AddWithValue("@tmpPropNo", row("App_PropertyNo"))
                    .AddWithValue("@tmpName", row("App_Name"))
                    .AddWithValue("@tmpWifeName", row("App_WifeName"))
                    .AddWithValue("@tmpBhogwatdar", row("App_BhogwatdarName"))
                    .AddWithValue("@tmpMobile", row("App_MobileNumber"))
                    .AddWithValue("@tmpApp4", row("App_PropertyNo"))
                    .AddWithValue("@tmpApp5", row("App_Name"))
                    .AddWithValue("@tmpApp6", row("App_BhogwatdarName"))
                    .AddWithValue("@tmpID", row("id"))
                End With
                cmd.ExecuteNonQuery()
                changed = changed + 1
            End If
        Next
        DisconnectDatabase()
        table.AcceptChanges()
        MsgBox(changed & " नोंदी मध्ये बदल करण्यात आला आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
