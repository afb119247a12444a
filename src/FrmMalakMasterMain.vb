Imports System.Data.OleDb
Public Class FrmMalakMasterMain
    ' The property-holder master (tblMalakMaster) of one village. Picking a name loads that holder
    ' for a change; New starts a holder the master does not have yet. Malak_ID is the holder number
    ' that Namuna 8 entries carry in App_MalakID (set in FrmMalakMaster or on the Namuna 8 form).
    Dim EditMode As Boolean = False

    Private Sub FrmMalakMasterMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If
    End Sub

    Private Sub cmbVillage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVillage.SelectedIndexChanged
        AddHoldersToList()
        btnNew_Click(sender, e)
    End Sub

    Private Sub AddHoldersToList()
        ' The three lists come from one ordered query, so one index is one holder in each.
        Dim str As String = "Select * from tblMalakMaster where Malak_VillageName='" & Replace(cmbVillage.Text, "'", "''") & "' order by Malak_ID asc, id asc"
        AddItemsToListBox(str, lstName, "Malak_Name")
        AddItemsToListBox(str, lstCode, "Malak_ID")
        AddItemsToListBox(str, lstID, "id")
    End Sub

    Private Sub lstName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstName.SelectedIndexChanged
        If lstName.SelectedIndex = -1 Then Exit Sub
        lstCode.SelectedIndex = lstName.SelectedIndex
        lstID.SelectedIndex = lstName.SelectedIndex
        txtMalakID.Text = CheckFieldData("tblMalakMaster", "Malak_ID", " where id=" & lstID.Text)
        txtName.Text = CheckFieldData("tblMalakMaster", "Malak_Name", " where id=" & lstID.Text)
        txtWifeName.Text = CheckFieldData("tblMalakMaster", "Malak_WifeName", " where id=" & lstID.Text)
        txtMobileNumber.Text = CheckFieldData("tblMalakMaster", "Malak_MobileNumber", " where id=" & lstID.Text)
        EditMode = True
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        EditMode = False
        lstName.SelectedIndex = -1
        ' The next holder number of the village (lstCode is in number order).
        If lstCode.Items.Count > 0 Then
            txtMalakID.Text = Val(lstCode.Items(lstCode.Items.Count - 1)) + 1
        Else
            txtMalakID.Text = 1
        End If
        txtName.Text = ""
        txtWifeName.Text = ""
        txtMobileNumber.Text = ""
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text.Trim = "" Then
            MsgBox("कृपया मालमत्ता धारकाचे नाव टाका !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim sSql As String = ""
        If EditMode = True Then
            sSql = "Update tblMalakMaster set Malak_ID=?,Malak_Name=?,Malak_WifeName=?,Malak_MobileNumber=?,Malak_UpdateDate=? where id=?"
        Else
            sSql = "Insert into tblMalakMaster (Malak_ID,Malak_Name,Malak_WifeName,Malak_MobileNumber,Malak_UpdateDate,Malak_VillageName)values(?,?,?,?,?,?)"
        End If
        ConnectToDatabase()
        Dim cmd As New OleDbCommand(sSql, cnn)
        ' OleDb binds each ? by position, so the Adds follow the column order above.
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpMalakID", CInt(Val(txtMalakID.Text))))
            .Add(New OleDbParameter("@tmpMalakName", txtName.Text.Trim))
            .Add(New OleDbParameter("@tmpMalakWifeName", txtWifeName.Text.Trim))
            .Add(New OleDbParameter("@tmpMobileNumber", txtMobileNumber.Text.Trim))
            .Add(New OleDbParameter("@tmpUpdateDate", Date.Now.Date))
            If EditMode = True Then
                .Add(New OleDbParameter("@tmpID", CInt(lstID.Text)))
            Else
                .Add(New OleDbParameter("@tmpVillageName", cmbVillage.Text))
            End If
        End With
        cmd.ExecuteNonQuery()
        DisconnectDatabase()
        MsgBox("मालमत्ता धारकाची माहिती साठविण्यात आली आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
        AddHoldersToList()
        btnNew_Click(sender, e)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
