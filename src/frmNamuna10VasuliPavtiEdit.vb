' Lists the payment receipts for the current financial year and village, within the chosen date
' range, in the dgPavti grid. Clicking the button calls the loader in "All" mode. The loader
' builds the query text and opens the shared connection if it is closed. It then binds the
' parameters, fills a DataSet and binds its table to the grid. Finally it hides every column
' except five and gives those five Marathi headers.
Imports System.Data.OleDb
Public Class frmNamuna10VasuliPavtiEdit

    ''' <summary>
    ''' Only "All" and "Search" assign a query. "Search" adds a text filter on owner name, occupant
    ''' name and property number to the same receipt query.
    ''' </summary>
    Private Sub LoadPaymentHistorySearch(ByVal ShowMode As String)
        Dim sql As String = ""
        ' This is never changed here, so receipts marked deleted are always left out.
        Dim tmpPavtiIsDeleted As Boolean = False

        Dim tmpStartDate As Date
        Dim tmpEndDate As Date
        ' Each picker value is rebuilt from its year, month and day, which drops the time part so
        ' the range covers whole days.
        tmpStartDate = New System.DateTime(dtStartDate.Value.Date.Year, dtStartDate.Value.Date.Month, dtStartDate.Value.Date.Day)
        tmpEndDate = New System.DateTime(dtEndDate.Value.Date.Year, dtEndDate.Value.Date.Month, dtEndDate.Value.Date.Day)

        ' The village condition is applied to the joined application row, so a receipt with no
        ' matching application is left out even though the join is a left join.
        If ShowMode = "All" Then
            sql = "Select tblVasuliReceipt.Id,tblVasuliReceipt.Vasuli_ID,tblVasuliReceipt.Vasuli_Date,tblVasuliReceipt.Vasuli_FYR,tblVasuliReceipt.Vasuli_N8DBID,tblVasuliReceipt.Vasuli_N9DBID,tblVasuliReceipt.Vasuli_AppSRNo,tblVasuliReceipt.Vasuli_ThakitGhar,tblVasuliReceipt.Vasuli_DandGhar,tblVasuliReceipt.Vasuli_ChaluGhar,tblVasuliReceipt.Vasuli_EkunGhar,tblVasuliReceipt.Vasuli_ThakitDiwa,tblVasuliReceipt.Vasuli_ChaluDiwa,tblVasuliReceipt.Vasuli_EkunDiwa,tblVasuliReceipt.Vasuli_ThakitArogy,tblVasuliReceipt.Vasuli_ChaluArogy,tblVasuliReceipt.Vasuli_EkunArogy,tblVasuliReceipt.Vasuli_ThakitPani,tblVasuliReceipt.Vasuli_ChaluPani,tblVasuliReceipt.Vasuli_EkunPani,tblVasuliReceipt.Vasuli_ThakitSafai,tblVasuliReceipt.Vasuli_ChaluSafai,tblVasuliReceipt.Vasuli_EkunSafai,tblVasuliReceipt.Vasuli_ThakitToilet,tblVasuliReceipt.Vasuli_ChaluToilet,tblVasuliReceipt.Vasuli_EkunToilet,tblVasuliReceipt.Vasuli_AllTotal,tblVasuliReceipt.Vasuli_IsDeleted,tblVasuliReceipt.Vasuli_ThakitPaniVishesh,tblVasuliReceipt.Vasuli_ChaluPaniVishesh,tblVasuliReceipt.Vasuli_EkunPaniVishesh,tblVasuliReceipt.Vasuli_PavtiBookNumber,tblApplicationNew.id,tblApplicationNew.App_Name,tblApplicationNew.App_PropertyNo,tblVasuliReceipt.Vasuli_Discount from tblVasuliReceipt Left Join tblApplicationNew On tblVasuliReceipt.Vasuli_N8DBID=tblApplicationNew.id where (tblVasuliReceipt.Vasuli_FYR=@tmpPavtiFYR) and (tblVasuliReceipt.Vasuli_IsDeleted=@tmpPavtiIsDeleted) and (tblApplicationNew.App_Village=@tmpVillage)  and " & _
            " tblVasuliReceipt.Vasuli_Date BETWEEN @tmpStartDate AND @tmpEndDate ORDER BY Vasuli_Date ASC"
        ElseIf ShowMode = "Search" Then
            sql = "Select tblVasuliReceipt.Id,tblVasuliReceipt.Vasuli_ID,tblVasuliReceipt.Vasuli_Date,tblVasuliReceipt.Vasuli_FYR,tblVasuliReceipt.Vasuli_N8DBID,tblVasuliReceipt.Vasuli_N9DBID,tblVasuliReceipt.Vasuli_AppSRNo,tblVasuliReceipt.Vasuli_ThakitGhar,tblVasuliReceipt.Vasuli_DandGhar,tblVasuliReceipt.Vasuli_ChaluGhar,tblVasuliReceipt.Vasuli_EkunGhar,tblVasuliReceipt.Vasuli_ThakitDiwa,tblVasuliReceipt.Vasuli_ChaluDiwa,tblVasuliReceipt.Vasuli_EkunDiwa,tblVasuliReceipt.Vasuli_ThakitArogy,tblVasuliReceipt.Vasuli_ChaluArogy,tblVasuliReceipt.Vasuli_EkunArogy,tblVasuliReceipt.Vasuli_ThakitPani,tblVasuliReceipt.Vasuli_ChaluPani,tblVasuliReceipt.Vasuli_EkunPani,tblVasuliReceipt.Vasuli_ThakitSafai,tblVasuliReceipt.Vasuli_ChaluSafai,tblVasuliReceipt.Vasuli_EkunSafai,tblVasuliReceipt.Vasuli_ThakitToilet,tblVasuliReceipt.Vasuli_ChaluToilet,tblVasuliReceipt.Vasuli_EkunToilet,tblVasuliReceipt.Vasuli_AllTotal,tblVasuliReceipt.Vasuli_IsDeleted,tblVasuliReceipt.Vasuli_ThakitPaniVishesh,tblVasuliReceipt.Vasuli_ChaluPaniVishesh,tblVasuliReceipt.Vasuli_EkunPaniVishesh,tblVasuliReceipt.Vasuli_PavtiBookNumber,tblApplicationNew.id,tblApplicationNew.App_Name,tblApplicationNew.App_PropertyNo,tblVasuliReceipt.Vasuli_Discount from tblVasuliReceipt Left Join tblApplicationNew On tblVasuliReceipt.Vasuli_N8DBID=tblApplicationNew.id where (tblVasuliReceipt.Vasuli_FYR=@tmpPavtiFYR) and (tblVasuliReceipt.Vasuli_IsDeleted=@tmpPavtiIsDeleted) and (tblApplicationNew.App_Village=@tmpVillage)  and " & _
              " tblVasuliReceipt.Vasuli_Date BETWEEN @tmpStartDate AND @tmpEndDate" & _
             " and " & _
             "(tblApplicationNew.App_Name like '%' + @SearchString + '%' or tblApplicationNew.App_BhogwatdarName like '%' + @SearchString + '%'or tblApplicationNew.App_PropertyNo like '%' + @SearchString + '%')ORDER BY Vasuli_Date ASC"
        End If

        ' cnn is shared and is opened only when it is closed, so an already open connection is
        ' reused.
        If cnn.State = ConnectionState.Closed Then
            Call ConnectToDatabase()
        End If

        ' OleDb binds parameters by position, not by name, so the AddWithValue calls below must
        ' follow the placeholder order in sql: year, deleted flag, village, start date, end date.
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, cnn)
        Dim ds As DataSet = New DataSet()
        ' If FinYEar is Nothing, an empty string is bound in its place.
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiFYR", If(FinYEar, ""))
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiIsDeleted", tmpPavtiIsDeleted)
        da.SelectCommand.Parameters.AddWithValue("@tmpVillage", Module1.VarVillage)
        ' Both dates are sent as dd/MM/yyyy text rather than as Date values.
        da.SelectCommand.Parameters.AddWithValue("@tmpStartDate", tmpStartDate.Date.ToString("dd/MM/yyyy"))
        da.SelectCommand.Parameters.AddWithValue("@tmpEndDate", tmpEndDate.Date.ToString("dd/MM/yyyy"))
        da.Fill(ds, "tblVasuliReceipt")
        ' The grid columns follow the SELECT order, which the index-based column setup below
        ' relies on.
        dgPavti.DataSource = ds.Tables("tblVasuliReceipt")
        'Setting Column Width..
        dgPavti.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        With dgPavti
            Dim dgc As DataGridViewColumn

            ' Every column is hidden first, so only the indexes listed next are shown.
            For Each dgc In dgPavti.Columns
                dgc.Visible = False
            Next

            ' The indexes match the SELECT order: 1 is Vasuli_ID, 2 is Vasuli_Date, 26 is
            ' Vasuli_AllTotal, 33 is App_Name and 34 is App_PropertyNo. Adding or moving a
            ' selected column shifts these indexes.
            .Columns(1).Visible = True
            .Columns(2).Visible = True
            .Columns(26).Visible = True
            .Columns(33).Visible = True
            .Columns(34).Visible = True

            'Setting the header text
            .Columns(1).HeaderText = "पावती क्रमांक"
            .Columns(2).HeaderText = "पावती दिनांक"
            .Columns(26).HeaderText = "पावती रक्कम"
            .Columns(33).HeaderText = "मालक नाव"
            .Columns(34).HeaderText = "मा. क्रमांक"

        End With
        ' Fill mode is set again after the column changes so the five visible columns share the
        ' grid width.
        dgPavti.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    ''' <summary>
    ''' The button always loads the unfiltered "All" view for the chosen dates.
    ''' </summary>
    Private Sub btnPavtiShodha_Click(sender As System.Object, e As System.EventArgs) Handles btnPavtiShodha.Click
        LoadPaymentHistorySearch("All")
    End Sub
End Class
