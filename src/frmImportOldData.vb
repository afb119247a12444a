Imports System.Data.OleDb
Public Class frmImportOldData
    ' Utility › IMPORT DATA: copies the entries of the old register (tblApplication) into the
    ' Namuna 8 register (tblApplicationNew). The columns both tables have are copied as they are;
    ' the taxes are worked out when an entry is next saved on the Namuna 8 form.
    Const OldColumns As String = "App_SrNo,App_Name,App_PropertyNo,App_WifeName,App_Sun1,App_Sun2,App_ConstructionType1,App_ConstructionType2," &
        "App_txtFirstFloorSide1,App_txtFirstFloorSide2,App_txtSecondFloorSide1,App_txtSecondFloorSide2,App_WaterConnection,App_Latrin," &
        "App_Udyog,App_Vyavsay,App_NoTax,App_Gharkul,App_Gotha,App_District,App_Taluka,App_Gram,App_Village"

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Me.Cursor = Cursors.WaitCursor
        ConnectToDatabase()
        Dim dataadapter As New OleDbDataAdapter("Select " & OldColumns & ",App_Bhogwatdar from tblApplication where App_IsDeleted=? order by ID asc", cnn)
        dataadapter.SelectCommand.Parameters.AddWithValue("@tmpIsDeleted", False)
        Dim oldEntries As New DataTable
        dataadapter.Fill(oldEntries)
        Dim cols() As String = Split(OldColumns, ",")
        Dim imported As Integer = 0
        For i As Integer = 0 To oldEntries.Rows.Count - 1
            Dim row As DataRow = oldEntries.Rows(i)
            ' An entry the new register already has (same village and serial) is not copied again.
            Dim cmd As New OleDbCommand("Select count(*) from tblApplicationNew where App_Village=? and App_SrNo=?", cnn)
            cmd.Parameters.AddWithValue("@tmpVillage", row("App_Village"))
            cmd.Parameters.AddWithValue("@tmpSrNo", row("App_SrNo"))
            If CInt(cmd.ExecuteScalar) = 0 Then
                cmd = New OleDbCommand("Insert into tblApplicationNew (" & OldColumns & ",App_BhogwatdarName)values(" & String.Join(",", Enumerable.Repeat("?", cols.Length + 1)) & ")", cnn)
                For Each col As String In cols
                    cmd.Parameters.AddWithValue("@" & col, row(col))
                Next
                cmd.Parameters.AddWithValue("@App_BhogwatdarName", row("App_Bhogwatdar"))
                cmd.ExecuteNonQuery()
                imported = imported + 1
            End If
            lblStatus.Text = (i + 1) & " / " & oldEntries.Rows.Count
            lblStatus.Refresh()
        Next
        DisconnectDatabase()
        Me.Cursor = Cursors.Arrow
        MsgBox(imported & " नोंदी नमुना ८ मध्ये घेण्यात आल्या आहेत, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
