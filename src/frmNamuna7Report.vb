' Shows the non-deleted receipts from tblN7Receipt dated within the two pickers' range in a grid,
' with a running serial number, Marathi headers and a total of the amount column. The print button
' turns the shared frmReport into a borderless MDI child and sets the shared ReportMode before
' showing it. The connection cnn, the font DefFont and the MDI parent are shared values used by
' both paths.
Imports System.Data.OleDb

Public Class frmNamuna7Report
    Private Sub btnShowImg_Click(sender As Object, e As EventArgs) Handles btnShowImg.Click
        ShowRecordsInDG()
    End Sub
    Private Sub ShowRecordsInDG()
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim strSQL As String = ""
        Dim IsDeleted As Boolean = False
        ' The dates are rebuilt from year, month and day so that any time part of the picker value
        ' is dropped.
        Dim StartDate As Date = New Date(dtFromDate.Value.Date.Year, dtFromDate.Value.Date.Month, dtFromDate.Value.Date.Day)
        Dim EndDate As Date = New Date(dtToDate.Value.Date.Year, dtToDate.Value.Date.Month, dtToDate.Value.Date.Day)
        Dim strSql2 As String
        Dim sum As Double
        ' The connection is opened only when closed, so repeated clicks reuse an open one.
        If cnn.State = ConnectionState.Closed Then
            Call ConnectToDatabase()
        End If
        ' SerialNumber counts every row in the table with an N7_ID up to the current one, whether
        ' or not it is deleted or in range. For example, if IDs 1 to 3 exist and only ID 3
        ' matches, that row shows 3.
        strSQL = "Select (SELECT COUNT(*) From tblN7Receipt As t2 Where t2.N7_ID <= t1.N7_ID) As SerialNumber,t1.N7_DATE,t1.N7_NO," _
            & "  t1.N7_BOOKNO,t1.N7_NAME,t1.N7_REASON,t1.N7_AMT " _
            & " From tblN7Receipt As t1 where (t1.N7_ISDELETED=@tmpPavtiIsDeleted) and (t1.N7_DATE between @tmpStartDate and @tmpEndDate) " _
            & " Order By t1.N7_ID"

        strSql2 = ""
        strSql2 = "Select * From tblN7Receipt where (N7_ISDELETED=@tmpPavtiIsDeleted) and (N7_DATE between @tmpStartDate and @tmpEndDate) " _
            & " Order By N7_ID"
        TextBox1.Text = strSql2
        da = New OleDbDataAdapter(strSQL, cnn)
        ds = New DataSet
        ' OleDb binds parameters by position, so these three must be added in the order their
        ' placeholders appear in the SQL.
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiIsDeleted", IsDeleted)
        da.SelectCommand.Parameters.AddWithValue("@tmpStartDate", StartDate.Date.ToString("dd/MM/yyyy"))
        da.SelectCommand.Parameters.AddWithValue("@tmpEndDate", EndDate.Date.ToString("dd/MM/yyyy"))
        da.Fill(ds, "tblN7Receipt")
        dg1.DataSource = ds.Tables("tblN7Receipt")
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Column indexes 0 to 6 follow the SELECT list: serial, date, number, book number, name,
        ' reason, amount.
        With dg1
            .Columns(0).HeaderText = "अ.क्र."
            .Columns(0).Width = 45
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).HeaderText = "दिनांक"
            .Columns(1).Width = 85
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(2).HeaderText = "पा.क्र."
            .Columns(2).Width = 47
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(3).HeaderText = "पा.बु.क्र."
            .Columns(3).Width = 52
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(4).HeaderText = "पैशे भरणाऱ्याचे नाव "
            .Columns(4).DefaultCellStyle.Font = New Font(DefFont, 12)
            .Columns(5).HeaderText = "रक्कम घेण्याचे कारण"
            .Columns(5).Width = 150
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).HeaderText = "प्राप्त रक्कम"
            .Columns(6).Width = 100
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
        End With
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        sum = 0
        Dim row As DataGridViewRow
        ' A DBNull amount in any row makes CDbl throw an InvalidCastException.
        For Each row In dg1.Rows
            sum = sum + CDbl((row.Cells(6).Value))
        Next

        txtTotal.Text = "एकूण प्राप्त रक्कम :" & sum

    End Sub

    Private Sub btnCloseImg_Click(sender As Object, e As EventArgs) Handles btnCloseImg.Click
        Me.Close()
    End Sub

    Private Sub btnPrintGharImg_Click(sender As Object, e As EventArgs) Handles btnPrintGharImg.Click
        PrintStatement()
    End Sub
    Private Sub PrintStatement()
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim strSql As String
        strSql = ""
        lblSql.Text = strSql
        ' ReportMode is set before Show, so the value is in place when the report form opens.
        ReportMode = "FillNamuna7VasuliReport"
        frmReport.Show()
    End Sub
End Class
