Public Class frmUploadData
    ' Utility › Online Data Backup: sends every village's Namuna 8 entries and their Namuna 9 taxes
    ' of the chosen year to the online server, through frmUpdateOnlineDB's upload, one village at
    ' a time.

    Private Sub frmUploadData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To frmSplash.cmbGao.Items.Count - 1
            lstVillage.Items.Add(frmSplash.cmbGao.Items.Item(i))
        Next
        For i As Integer = 0 To frmSplash.ComboBox1.Items.Count - 1
            cmbSal.Items.Add(frmSplash.ComboBox1.Items.Item(i))
        Next
        cmbSal.Text = frmSplash.ComboBox1.Text
    End Sub

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        For i As Integer = 0 To lstVillage.Items.Count - 1
            lstVillage.SelectedIndex = i
            lstVillage.Refresh()
            With frmUpdateOnlineDB
                ' Picking the village there sets its lblVillageID; the grid is the list its Show
                ' button fills, in the column order the upload reads.
                .cmbVillage.Items.Clear()
                .cmbVillage.Items.Add(lstVillage.Items(i))
                .cmbVillage.SelectedIndex = 0
                .cmbSal.Items.Clear()
                .cmbSal.Items.Add(cmbSal.Text)
                .cmbSal.SelectedIndex = 0
                .dgData.Columns.Clear()
                .AttachDataGridWithParameter(.dgData, "Select ID,App_SrNo,App_PropertyNo,App_Name,App_MobileNumber,'-',App_MalakImage,App_AdharNumber,App_WifeName,App_BhogwatdarName,App_UpdatedOnline  from tblApplicationNew where App_Village=@tmpVillage order by app_SrNo asc", "tblApplication")
                .InsertWithTransactionAndRetrievePrimaryKey()
            End With
        Next
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
