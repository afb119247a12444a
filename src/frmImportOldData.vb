Imports System.Data.OleDb
Public Class frmImportOldData
    ' Utility › IMPORT DATA: makes each entry of the old register (tblApplication) in Namuna 8 as
    ' a user does: New, the holder and the construction rows (FrmDataImportFromExcel's
    ' MakeNamuna8Entry), the old serial and wife's name, and Namuna 8's Save, which works out the
    ' taxes, writes the rows and holds the demo cap.

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Me.Cursor = Cursors.WaitCursor
        ConnectToDatabase()
        Dim dataadapter As New OleDbDataAdapter("Select * from tblApplication where App_IsDeleted=? order by ID asc", cnn)
        dataadapter.SelectCommand.Parameters.AddWithValue("@tmpIsDeleted", False)
        Dim oldEntries As New DataTable
        dataadapter.Fill(oldEntries)
        Dim imported As Integer = 0
        For i As Integer = 0 To oldEntries.Rows.Count - 1
            Dim row As DataRow = oldEntries.Rows(i)
            ' An entry the new register already has (same village and serial) is not copied again.
            ' Namuna 8's save closes the connection.
            ConnectToDatabase()
            Dim cmd As New OleDbCommand("Select count(*) from tblApplicationNew where App_Village=? and App_SrNo=?", cnn)
            cmd.Parameters.AddWithValue("@tmpVillage", row("App_Village"))
            cmd.Parameters.AddWithValue("@tmpSrNo", row("App_SrNo"))
            If CInt(cmd.ExecuteScalar) = 0 Then
                ' The old construction rows (up to three) as MakeNamuna8Entry's items; an old entry
                ' has no floor or year, so each goes on the ground floor with New's year.
                Dim items As New DataTable
                For Each col As String In {"PropNo", "Kind", "Majla", "Year", "Lambi", "Rundi", "TotalSqrft"}
                    items.Columns.Add(col)
                Next
                For k As Integer = 1 To 3
                    If row("App_ConstructionType" & k) & "" <> "" Then items.Rows.Add(row("App_PropertyNo"), row("App_ConstructionType" & k), 0, "", row("App_ConstructionTypeSide1_" & k), row("App_ConstructionTypeSide2_" & k), 0)
                Next
                FrmDataImportFromExcel.MakeNamuna8Entry(row("App_PropertyNo") & "", row("App_Name") & "", row("App_Village") & "", imported, row("App_Bhogwatdar") & "", "", items)
                FrmApplicationFormNew.txtSrNo.Text = row("App_SrNo")
                FrmApplicationFormNew.txtWifeName.Text = row("App_WifeName") & ""
                FrmApplicationFormNew.btnSave_Click(sender, e)
                ' The demo cap refuses the save and shuts Namuna 8's New: the import stops there.
                If Not FrmApplicationFormNew.btnNewImg.Enabled Then Exit For
                ' A save shuts Save; an entry the form's checks refuse leaves it open.
                If Not FrmApplicationFormNew.btnSaveImg.Enabled Then imported = imported + 1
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
