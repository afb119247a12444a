Imports System.Data.OleDb
Public Class FrmChangeMalmattaVarnan
    ' Utility › Change Malmatta Varnan: changes the text of a property description (a construction
    ' type of the rate chart, tblConstructionRate) and of its copies: the construction lines of
    ' the entries (tblConstDetails) and the description lines printed in Namuna 8 (App_7).

    Private Sub FrmChangeMalmattaVarnan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo lists each Rate_PropertyDescription in id order, so the user can only pick a
        ' description that is already in the rate chart.
        AddItemsToComboBox("Select * from tblConstructionRate order by id asc", cmbOldVarnan, "Rate_PropertyDescription")
    End Sub

    Private Sub cmbOldVarnan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOldVarnan.SelectedIndexChanged
        ' The chosen description is copied into the new-text box, so the user edits it instead of
        ' typing it again.
        txtNewVarnan.Text = cmbOldVarnan.Text
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        Dim oldText As String = cmbOldVarnan.Text
        Dim newText As String = txtNewVarnan.Text.Trim
        ' oldText is not trimmed because it must match the stored text exactly. newText is
        ' trimmed, so an entry made only of spaces is rejected like an empty one.
        If oldText = "" Or newText = "" Then
            MsgBox("कृपया मालमत्ता वर्णन निवडा व नवीन वर्णन टाका !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ConnectToDatabase()
        Dim cmd As OleDbCommand
        ' The three updates run in turn on one connection. Each binds the new text first and the
        ' old text second, following the order of the ? marks, because OleDb binds parameters by
        ' position.
        For Each sql As String In {"Update tblConstructionRate set Rate_PropertyDescription=? where Rate_PropertyDescription=?",
                                   "Update tblConstDetails set Const_Type=? where Const_Type=?",
                                   "Update tblConstDetails set Const_TmpConstType=? where Const_TmpConstType=?"}
            cmd = New OleDbCommand(sql, cnn)
            cmd.Parameters.AddWithValue("@NewText", newText)
            cmd.Parameters.AddWithValue("@OldText", oldText)
            cmd.ExecuteNonQuery()
        Next
        ' App_7 holds one line per construction: the description, then "-" and the floor or tip.
        Dim entries As New DataTable
        Dim dataadapter As New OleDbDataAdapter("Select id,App_7 from tblApplicationNew where App_7 like ?", cnn)
        ' The LIKE '%old%' pattern only narrows the rows to load. It also matches descriptions
        ' that merely contain the old text, so the loop below decides line by line what to change.
        dataadapter.SelectCommand.Parameters.AddWithValue("@tmpText", "%" & oldText & "%")
        dataadapter.Fill(entries)
        For Each row As DataRow In entries.Rows
            Dim lines() As String = Split(CStr(row("App_7")), vbNewLine)
            For i As Integer = 0 To lines.Length - 1
                ' Only a whole line, or a line that starts with the old text plus "-", is changed.
                ' For example, with old "RCC" and new "Slab", "RCC-1" becomes "Slab-1", while
                ' "RCCX-1" and "Old RCC" stay as they are.
                If lines(i) = oldText Or lines(i).StartsWith(oldText & "-") Then
                    lines(i) = newText & lines(i).Substring(oldText.Length)
                End If
            Next
            ' Every matched row is written back, even when none of its lines changed.
            cmd = New OleDbCommand("Update tblApplicationNew set App_7=? where id=?", cnn)
            cmd.Parameters.AddWithValue("@App_7", String.Join(vbNewLine, lines))
            cmd.Parameters.AddWithValue("@tmpID", row("id"))
            cmd.ExecuteNonQuery()
        Next
        DisconnectDatabase()
        MsgBox("मालमत्ता वर्णन बदलण्यात आले आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
        ' The combo is reloaded so that it shows the new description in place of the old one.
        AddItemsToComboBox("Select * from tblConstructionRate order by id asc", cmbOldVarnan, "Rate_PropertyDescription")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
