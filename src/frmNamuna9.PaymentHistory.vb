' Shows a panel listing the fee receipts stored in tblVasuliReceipt and clears it again when it is
' closed. The open handler resets the panel's inputs and sets both date pickers to today. It then
' loads the grid with LoadPaymentHistorySearch("All") and disables dg1 until a close handler turns
' it back on. Both loaders read the selected dg1 row through lblRowIndex and take the year from
' cmbSal. They bind a DataTable to dgPavti and then hide every column except a few picked by their
' index in the SELECT list.
Imports System.Data.OleDb
Imports System.Data.Common

Imports System.Math
Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the receipt panel at a fixed position and size and resets its inputs before loading.
    ''' With both pickers set to today, the first load lists only today's receipts for the chosen
    ''' village and year.
    ''' </summary>
    Private Sub btnPaymentHistory_Click(sender As Object, e As EventArgs) Handles btnPaymentHistory.Click
        pnlPavti.Show()
        pnlPavti.Location = New Point(300, 10)
        pnlPavti.Size = New Size(922, 643)

        For Each ctr As Control In pnlPavti.Controls
            If TypeOf (ctr) Is TextBox Then
                Dim txt As TextBox = ctr
                txt.Text = String.Empty
            End If
        Next

        ' The Integer 0 is converted to the string "0", so every balance box starts at zero rather
        ' than empty.
        For Each ctr As Control In pnlBalanceAmt.Controls
            If TypeOf (ctr) Is TextBox Then
                Dim txt As TextBox = ctr
                txt.Text = 0
            End If
        Next

        dtPavtiDate1.Value = DateTime.Now.Date
        cmbPaymentMode.SelectedIndex = -1

        dtStartDate.Value = DateTime.Now
        dtEndDate.Value = DateTime.Now

        LoadPaymentHistorySearch("All")
        ' The main grid stays disabled while the panel is open, so its selected row cannot change
        ' underneath the panel. imgClosePavti1_Click re-enables it.
        dg1.Enabled = False


        CalculatePavtiAmount()
    End Sub

    ''' <summary>
    ''' Routes the button through the image's handler so that both ways of closing reset the panel
    ''' in the same way.
    ''' </summary>
    Private Sub btnClosePavti1_Click(sender As Object, e As EventArgs) Handles btnClosePavti1.Click
        imgClosePavti1_Click(sender, e)
    End Sub
    Private Sub imgClosePavti1_Click(sender As Object, e As EventArgs) Handles imgClosePavti1.Click

        ' The grid is unbound before Rows.Clear runs further down, because a DataGridView throws
        ' if rows are cleared while DataSource is set.
        dgPavti.DataSource = Nothing

        For Each ctr As Control In Panel42.Controls
            If TypeOf (ctr) Is TextBox Then
                Dim txt As TextBox = ctr
                txt.Text = String.Empty
            End If
        Next

        For Each ctr As Control In Panel40.Controls
            If TypeOf (ctr) Is TextBox Then
                Dim txt As TextBox = ctr
                txt.Text = String.Empty
            End If
        Next

        dtPavtiDate1.Value = DateTime.Now.Date
        cmbPaymentMode.SelectedIndex = -1
        dgPavti.Rows.Clear()

        dg1.Enabled = True
        pnlPavti.Hide()
    End Sub
    ''' <summary>
    ''' Loads the receipts of one property for the year in cmbSal, oldest Id first. Deleted receipts
    ''' are left out.
    ''' </summary>
    Private Sub LoadPaymentHistory()
        Dim Sql As String = ""
        Dim tmpIndex As Integer = 0
        ' lblRowIndex.Text must hold a valid row index of dg1, or CInt or the Rows indexer throws.
        ' Cell 0 of that row is matched against Vasuli_N8DBID.
        tmpIndex = (dg1.Rows(CInt(lblRowIndex.Text)).Cells(0).Value)

        Dim tmpFYR = cmbSal.Text
        Dim tmpPavtiIsDeleted As Boolean = False
        Sql = "Select Id,Vasuli_ID,Vasuli_Date,Vasuli_FYR,Vasuli_N8DBID,Vasuli_N9DBID,Vasuli_AppSRNo,Vasuli_ThakitGhar,Vasuli_DandGhar," & _
        "Vasuli_ChaluGhar,Vasuli_EkunGhar,Vasuli_ThakitDiwa,Vasuli_ChaluDiwa,Vasuli_EkunDiwa,Vasuli_ThakitArogy," & _
        "Vasuli_ChaluArogy,Vasuli_EkunArogy,Vasuli_ThakitPani,Vasuli_ChaluPani,Vasuli_EkunPani,Vasuli_ThakitSafai," & _
        "Vasuli_ChaluSafai,Vasuli_EkunSafai,Vasuli_ThakitToilet,Vasuli_ChaluToilet,Vasuli_EkunToilet,Vasuli_AllTotal," & _
        "Vasuli_IsDeleted,Vasuli_ThakitPaniVishesh,Vasuli_ChaluPaniVishesh,Vasuli_EkunPaniVishesh,Vasuli_PavtiBookNumber from tblVasuliReceipt  where Vasuli_N8DBID=@tmpN8DBID and Vasuli_FYR=@tmpPavtiFYR and Vasuli_IsDeleted=@tmpPavtiIsDeleted ORDER BY Id ASC"
        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter(Sql, cnn)
        Dim ds As New DataSet
        ' OleDb binds parameters by position, not by name. These three calls must stay in the same
        ' order as the placeholders in the WHERE clause.
        da.SelectCommand.Parameters.AddWithValue("@tmpN8DBID", tmpIndex)
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiFYR", tmpFYR)
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiIsDeleted", tmpPavtiIsDeleted)
        da.Fill(ds, "tblVasuliReceipt")
        dgPavti.DataSource = ds.Tables("tblVasuliReceipt")

        dgPavti.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        With dgPavti
            ' Columns are hidden and then re-shown by index, so the indexes depend on the order of
            ' the SELECT list. For example, 1 is Vasuli_ID, 2 is Vasuli_Date and 26 is
            ' Vasuli_AllTotal. Adding or reordering selected fields shifts which columns appear.
            For Each r As DataGridViewColumn In dgPavti.Columns
                r.Visible = False
            Next
            .Columns(1).Visible = True
            .Columns(2).Visible = True
            .Columns(26).Visible = True

            .Columns(1).HeaderText = "पावती क्रमांक"
            .Columns(2).HeaderText = "पावती दिनांक"
            .Columns(26).HeaderText = "पावती रक्कम"

        End With

        dgPavti.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub
    ''' <summary>
    ''' Lists receipts for the chosen year and village whose dates fall within the picker range. In
    ''' "Search" mode, the list is further narrowed by the text in txtSearchPavti. Any other
    ''' ShowMode value leaves Sql empty, and the adapter fails on Fill.
    ''' </summary>
    Private Sub LoadPaymentHistorySearch(ByVal ShowMode As String)
        Dim Sql As String = ""
        Dim tmpIndex As Integer = 0
        tmpIndex = (dg1.Rows(CInt(lblRowIndex.Text)).Cells(0).Value)
        Dim tmpFYR = cmbSal.Text
        Dim tmpPavtiIsDeleted As Boolean = False
        Dim tmpVillage = cmbVillage.Text
        ' Each bound is rebuilt from its year, month and day, so only the calendar date of the
        ' picker is kept.
        Dim tmpStartDateTime As DateTime = New DateTime(dtStartDate.Value.Date.Year, dtStartDate.Value.Date.Month, dtStartDate.Value.Date.Day)
        Dim tmpEndDateTime As DateTime = New DateTime(dtEndDate.Value.Date.Year, dtEndDate.Value.Date.Month, dtEndDate.Value.Date.Day)
        Dim tmpSearch = txtSearchPavti.Text

        If ShowMode = "All" Then
            ' The village test is in the WHERE clause and applies to the joined table. Receipts
            ' with no matching tblApplicationNew row therefore drop out, even though the join is a
            ' LEFT JOIN.
            Sql = "Select tblVasuliReceipt.Id,tblVasuliReceipt.Vasuli_ID,tblVasuliReceipt.Vasuli_Date,tblVasuliReceipt.Vasuli_FYR,tblVasuliReceipt.Vasuli_N8DBID,tblVasuliReceipt.Vasuli_N9DBID,tblVasuliReceipt.Vasuli_AppSRNo,tblVasuliReceipt.Vasuli_ThakitGhar,tblVasuliReceipt.Vasuli_DandGhar," & _
                "tblVasuliReceipt.Vasuli_ChaluGhar,tblVasuliReceipt.Vasuli_EkunGhar,tblVasuliReceipt.Vasuli_ThakitDiwa,tblVasuliReceipt.Vasuli_ChaluDiwa,tblVasuliReceipt.Vasuli_EkunDiwa,tblVasuliReceipt.Vasuli_ThakitArogy," & _
                "tblVasuliReceipt.Vasuli_ChaluArogy,tblVasuliReceipt.Vasuli_EkunArogy,tblVasuliReceipt.Vasuli_ThakitPani,tblVasuliReceipt.Vasuli_ChaluPani,tblVasuliReceipt.Vasuli_EkunPani,tblVasuliReceipt.Vasuli_ThakitSafai," & _
                "tblVasuliReceipt.Vasuli_ChaluSafai,tblVasuliReceipt.Vasuli_EkunSafai,tblVasuliReceipt.Vasuli_ThakitToilet,tblVasuliReceipt.Vasuli_ChaluToilet,tblVasuliReceipt.Vasuli_EkunToilet,tblVasuliReceipt.Vasuli_AllTotal," & _
                "tblVasuliReceipt.Vasuli_IsDeleted,tblVasuliReceipt.Vasuli_ThakitPaniVishesh,tblVasuliReceipt.Vasuli_ChaluPaniVishesh,tblVasuliReceipt.Vasuli_EkunPaniVishesh,tblVasuliReceipt.Vasuli_PavtiBookNumber,tblApplicationNew.id,tblApplicationNew.App_Name,tblApplicationNew.App_PropertyNo,tblVasuliReceipt.Vasuli_Discount" & _
                 " from tblVasuliReceipt" & _
                 " Left Join tblApplicationNew On tblVasuliReceipt.Vasuli_N8DBID=tblApplicationNew.id" & _
                 " where (tblVasuliReceipt.Vasuli_FYR=@tmpPavtiFYR) and (tblVasuliReceipt.Vasuli_IsDeleted=@tmpPavtiIsDeleted) and (tblApplicationNew.App_Village=@tmpVillage) " & _
                " and  tblVasuliReceipt.Vasuli_Date" & _
                " BETWEEN @tmpStartDate AND @tmpEndDate" & _
                " ORDER BY Vasuli_Date ASC"
        ElseIf ShowMode = "Search" Then

            ' The search text is matched as a substring against owner name, occupant name or
            ' property number. For example, "12" matches property number "A-125". An empty search
            ' box matches every row that has all three fields filled.
            Sql = "Select tblVasuliReceipt.Id,tblVasuliReceipt.Vasuli_ID,tblVasuliReceipt.Vasuli_Date,tblVasuliReceipt.Vasuli_FYR,tblVasuliReceipt.Vasuli_N8DBID,tblVasuliReceipt.Vasuli_N9DBID,tblVasuliReceipt.Vasuli_AppSRNo,tblVasuliReceipt.Vasuli_ThakitGhar,tblVasuliReceipt.Vasuli_DandGhar," & _
                "tblVasuliReceipt.Vasuli_ChaluGhar,tblVasuliReceipt.Vasuli_EkunGhar,tblVasuliReceipt.Vasuli_ThakitDiwa,tblVasuliReceipt.Vasuli_ChaluDiwa,tblVasuliReceipt.Vasuli_EkunDiwa,tblVasuliReceipt.Vasuli_ThakitArogy," & _
                "tblVasuliReceipt.Vasuli_ChaluArogy,tblVasuliReceipt.Vasuli_EkunArogy,tblVasuliReceipt.Vasuli_ThakitPani,tblVasuliReceipt.Vasuli_ChaluPani,tblVasuliReceipt.Vasuli_EkunPani,tblVasuliReceipt.Vasuli_ThakitSafai," & _
                "tblVasuliReceipt.Vasuli_ChaluSafai,tblVasuliReceipt.Vasuli_EkunSafai,tblVasuliReceipt.Vasuli_ThakitToilet,tblVasuliReceipt.Vasuli_ChaluToilet,tblVasuliReceipt.Vasuli_EkunToilet,tblVasuliReceipt.Vasuli_AllTotal," & _
                "tblVasuliReceipt.Vasuli_IsDeleted,tblVasuliReceipt.Vasuli_ThakitPaniVishesh,tblVasuliReceipt.Vasuli_ChaluPaniVishesh,tblVasuliReceipt.Vasuli_EkunPaniVishesh,tblVasuliReceipt.Vasuli_PavtiBookNumber,tblApplicationNew.id,tblApplicationNew.App_Name,tblApplicationNew.App_PropertyNo,tblVasuliReceipt.Vasuli_Discount" & _
                 " from tblVasuliReceipt" & _
                 " Left Join tblApplicationNew On tblVasuliReceipt.Vasuli_N8DBID=tblApplicationNew.id" & _
                 " where (tblVasuliReceipt.Vasuli_FYR=@tmpPavtiFYR) and (tblVasuliReceipt.Vasuli_IsDeleted=@tmpPavtiIsDeleted) and (tblApplicationNew.App_Village=@tmpVillage) " & _
                " and  tblVasuliReceipt.Vasuli_Date" & _
                " BETWEEN @tmpStartDate AND @tmpEndDate and (tblApplicationNew.App_Name like '%' + @SearchString + '%' or tblApplicationNew.App_BhogwatdarName like '%' + @SearchString + '%'or tblApplicationNew.App_PropertyNo like '%' + @SearchString + '%')ORDER BY Vasuli_Date ASC"
        End If

        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter(Sql, cnn)
        Dim ds As New DataSet
        ' Parameters are added in the order their placeholders appear: year, deleted flag,
        ' village, start date, end date, then search text. @SearchString comes last, so in "All"
        ' mode the first five positions still line up with that query's placeholders.
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiFYR", tmpFYR)
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiIsDeleted", tmpPavtiIsDeleted)
        da.SelectCommand.Parameters.AddWithValue("@tmpVillage", tmpVillage)
        ' Both bounds are passed as date-only values, so any time of day on the
        ' pickers is dropped.
        da.SelectCommand.Parameters.Add("@tmpStartDate", OleDbType.Date).Value = tmpStartDateTime.Date
        da.SelectCommand.Parameters.Add("@tmpEndDate", OleDbType.Date).Value = tmpEndDateTime.Date
        da.SelectCommand.Parameters.AddWithValue("@SearchString", tmpSearch)
        da.Fill(ds, "tblVasuliReceipt")
        ' Replacing the DataSource rebuilds the grid's columns from the new table, so the
        ' visibility setup below has to run again after every load.
        dgPavti.DataSource = ds.Tables("tblVasuliReceipt")
        dgPavti.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        With dgPavti
            For Each r As DataGridViewColumn In dgPavti.Columns
                r.Visible = False
            Next
            .Columns(1).Visible = True
            .Columns(2).Visible = True
            .Columns(26).Visible = True


            ' Index 33 is App_Name and 34 is App_PropertyNo. They come after the receipt fields,
            ' Vasuli_PavtiBookNumber (31) and tblApplicationNew.id (32). Together with columns 1,
            ' 2 and 26, five columns are shown.
            .Columns(33).Visible = True
            .Columns(34).Visible = True

            .Columns(1).HeaderText = "पावती क्रमांक"
            .Columns(2).HeaderText = "पावती दिनांक"
            .Columns(26).HeaderText = "पावती रक्कम"


            .Columns(33).HeaderText = "मालक नाव"
            .Columns(34).HeaderText = "मा. क्रमांक"


        End With

        dgPavti.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub
    Private Sub dgPavti_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPavti.CellContentClick

    End Sub
End Class
