Imports System.Data.OleDb
Public Class frmModifyVillage
    ' Utility › Modify Villages (behind the hourly code in MDI): renames or removes a village of
    ' tblVillageMaster. Names are stored encoded, as frmAddVillages stores them; the registers keep
    ' the plain name, so their entries are renamed with the village.

    Private Sub frmModifyVillage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Additems()
    End Sub

    ''' <summary>
    ''' Reloads lstVillage from tblVillageMaster in Village_ID order and decodes each stored name,
    ''' so the list shows the plain names the other tables hold. It runs on load and after each
    ''' rename or removal.
    ''' </summary>
    Private Sub Additems()
        lstVillage.Items.Clear()
        ConnectToDatabase()
        Dim cmd As New OleDbCommand("Select * from tblVillageMaster order by Village_ID asc", cnn)
        Dim rs As OleDbDataReader = cmd.ExecuteReader()
        Do While rs.Read()
            lstVillage.Items.Add(DecodeString(CStr(rs("Village_Name"))))
        Loop
        rs.Close()
        DisconnectDatabase()
    End Sub

    Private Sub lstVillage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstVillage.SelectedIndexChanged
        ' The picked name becomes the starting text for a rename.
        txtVillage.Text = lstVillage.Text
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Or evaluates both sides. A missing selection or a blank new name stops the rename.
        If lstVillage.SelectedIndex = -1 Or txtVillage.Text.Trim = "" Then
            MsgBox("कृपया गाव निवडा व नवीन नाव टाका !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim oldName As String = lstVillage.Text
        Dim newName As String = txtVillage.Text.Trim
        ConnectToDatabase()
        ' tblVillageMaster is matched on the encoded form, so the new and old names are both
        ' encoded before binding. The ? markers bind by position, new name first.
        Dim cmd As New OleDbCommand("Update tblVillageMaster set Village_Name=? where Village_Name=?", cnn)
        cmd.Parameters.AddWithValue("@Village_Name", EncodeString(newName))
        cmd.Parameters.AddWithValue("@OldVillage_Name", EncodeString(oldName))
        cmd.ExecuteNonQuery()
        ' Each entry names a register table and its village column, split at the dot to build the
        ' UPDATE. For example, "tblN7Receipt.N7_VILLAGE" gives Update tblN7Receipt set
        ' N7_VILLAGE=? where N7_VILLAGE=?, with the plain new and old names.
        For Each tableColumn As String In {"tblApplicationNew.App_Village", "tblNamuna9YrWise.N9_VILLAGENAME", "tblMalakMaster.Malak_VillageName", "tblN7Receipt.N7_VILLAGE", "tblImages.Img_VillageName"}
            Dim tc() As String = Split(tableColumn, ".")
            cmd = New OleDbCommand("Update " & tc(0) & " set " & tc(1) & "=? where " & tc(1) & "=?", cnn)
            cmd.Parameters.AddWithValue("@NewName", newName)
            cmd.Parameters.AddWithValue("@OldName", oldName)
            cmd.ExecuteNonQuery()
        Next
        DisconnectDatabase()
        MsgBox("गावाचे नाव बदलण्यात आले आहे !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
        ' The list is rebuilt to show the new name, so no village stays selected.
        Additems()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lstVillage.SelectedIndex = -1 Then Exit Sub
        Dim vName As String = lstVillage.Text
        ' A village that still has Namuna 8 entries stays; they would be left without a village.
        ConnectToDatabase()
        Dim cmd As New OleDbCommand("Select count(*) from tblApplicationNew where App_Village=?", cnn)
        cmd.Parameters.AddWithValue("@tmpVillage", vName)
        ' The count compares against the plain name, since tblApplicationNew stores names
        ' unencoded.
        Dim entries As Integer = CInt(cmd.ExecuteScalar)
        If entries > 0 Then
            ' The connection is closed before the early exit, as it is on the delete path.
            DisconnectDatabase()
            MsgBox("या गावात " & entries & " नोंदी आहेत, त्यामुळे गाव काढता येणार नाही !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        cmd = New OleDbCommand("Delete from tblVillageMaster where Village_Name=?", cnn)
        ' The delete matches the encoded name, the form tblVillageMaster stores.
        cmd.Parameters.AddWithValue("@Village_Name", EncodeString(vName))
        cmd.ExecuteNonQuery()
        DisconnectDatabase()
        MsgBox("गाव काढण्यात आले आहे !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
        ' The box is cleared because the removed name is no longer in the list.
        txtVillage.Text = ""
        Additems()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
