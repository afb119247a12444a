' Handles the scheme discount ("sut") workflow, resets for receipts, report buttons and saved
' column visibility for the Namuna 9 grid dg1. The discount path runs in order: lblSutLava opens
' the panel and fills the scheme lists, a scheme choice fills txtDiscount, btnSearchScheme reloads
' dg1 and appends the ColCB checkbox column, and btnApplyScheme writes N9_SchemeID and N9_Sut for
' the checked owners in the year chosen in cmbSal. Column settings live in tblN9ColumnSetting.
' Opening the settings panel creates that table if it is missing, seeds it from dg1's visible
' columns when it is empty, shows it in dgColumnSetting and applies the stored visibility to dg1,
' while the save button writes edited visibility back keyed by COL_NO. Each database method works
' through the shared connection cnn opened by ConnectToDatabase; the scheme, discount and totals
' methods close it afterwards, while the column-setting methods leave it open.
Imports System.Data.OleDb

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the form for one receipt that covers every pending amount, then loads the full
    ''' payment history and recalculates the receipt amount.
    ''' </summary>
    Private Sub btnPavtiAll_Click(sender As Object, e As EventArgs) Handles btnPavtiAll.Click
        'clear all values if user wants to make paymend for all and press Pavti for all button
        For Each ctrl As Control In pnlPavti.Controls
            If TypeOf ctrl Is TextBox Then
                Dim txt As TextBox = DirectCast(ctrl, TextBox)
                txt.Text = String.Empty
            End If
        Next
        ' Balance boxes get 0 rather than an empty string, so later arithmetic on them still has a
        ' number to read.
        For Each ctrl As Control In pnlBalanceAmt.Controls
            If TypeOf ctrl Is TextBox Then
                Dim txt As TextBox = DirectCast(ctrl, TextBox)
                txt.Text = 0
            End If
        Next
        dtPavtiDate1.Value = Date.Now.Date
        cmbPaymentMode.SelectedIndex = -1

        LoadPaymentHistorySearch("All")
        ' The grid is disabled once the full history is loaded, so single rows cannot be picked
        ' while a payment for all is being prepared.
        dg1.Enabled = False
        ' Called last so the calculation sees the fields that were just cleared and the freshly
        ' loaded history.
        CalculatePavtiAmount()
    End Sub

    ''' <summary>
    ''' Opens the discount panel next to the grid; nothing happens when dg1 has no rows.
    ''' </summary>
    Private Sub lblSutLava_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblSutLava.LinkClicked
        If dg1.Rows.Count <= 0 Then Exit Sub
        Dim vwidth As Integer
        ' Columns 1, 2 and 4 are the same columns that dg1_CellFormatting paints white, so the
        ' panel starts just to the right of them. For example, widths of 60, 200 and 150 put its
        ' left edge at 410.
        vwidth = dg1.Columns(1).Width + dg1.Columns(2).Width + dg1.Columns(4).Width
        pnlApplyScheme.Left = vwidth
        pnlApplyScheme.Size = New Point(868, 102)
        LoadSchemeDetailsInComboBox()
        txtSearchScheme.Clear()
        txtDiscount.Clear()
        pnlApplyScheme.Show()
        ' Resets the applied marker to 0; btnApplyScheme sets it to 1 once an update has run.
        lblSutApplied.Text = 0
    End Sub

    ''' <summary>
    ''' Closing the panel also hides and unticks the select-all box that btnSearchScheme shows, then
    ''' reuses btnShowImg_Click to restore the image view.
    ''' </summary>
    Private Sub btnHideSutPanel_Click(sender As Object, e As EventArgs) Handles btnHideSutPanel.Click
        pnlApplyScheme.Hide()
        cbCheckAllRows.Visible = False
        cbCheckAllRows.Checked = False
        btnShowImg_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Fills both scheme combo boxes from the same reader in SCHEME_ID order, so index i in
    ''' cmbSchemeID and index i in cmbScheme always describe the same scheme. The two
    ''' SelectedIndexChanged handlers depend on this alignment.
    ''' </summary>
    Private Sub LoadSchemeDetailsInComboBox()
        ConnectToDatabase()
        Dim str As String
        str = "SELECT SCHEME_ID,SCHEME_NAME FROM tblSchemeMaster order by SCHEME_ID Asc "
        Using cmd As OleDbCommand = New OleDbCommand(str, cnn)
            Using reader As OleDbDataReader = cmd.ExecuteReader()
                cmbSchemeID.Items.Clear()
                cmbScheme.Items.Clear()

                While reader.Read()
                    cmbSchemeID.Items.Add(reader("SCHEME_ID").ToString())
                    cmbScheme.Items.Add(reader("SCHEME_NAME").ToString())
                End While
            End Using
        End Using
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Keeps the ID list on the same index as the name list, then loads that scheme's discount.
    ''' </summary>
    Private Sub cmbScheme_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbScheme.SelectedIndexChanged
        cmbSchemeID.SelectedIndex = cmbScheme.SelectedIndex
        DisplaySchemeData()
    End Sub
    ''' <summary>
    ''' Selecting by ID only moves cmbScheme. If the index changes, cmbScheme's own handler runs,
    ''' copies the index back (no change, so no further event) and calls DisplaySchemeData.
    ''' </summary>
    Private Sub cmbSchemeID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSchemeID.SelectedIndexChanged
        cmbScheme.SelectedIndex = cmbSchemeID.SelectedIndex

    End Sub
    ''' <summary>
    ''' Shows the discount of the selected scheme in txtDiscount. It exits early when either combo
    ''' box is blank, and it matches only schemes that are not flagged as deleted.
    ''' </summary>
    Private Sub DisplaySchemeData()
        If cmbSchemeID.Text.Trim = "" Then Exit Sub
        If cmbScheme.Text.Trim = "" Then Exit Sub
        Dim str As String = ""
        Dim strFY As String = ""
        Dim SchemeDateEnd As String = ""

        ' The ID text is converted implicitly to Integer; the lists hold SCHEME_ID values as
        ' strings.
        Dim vSchemeID As Integer = cmbSchemeID.Text
        Dim vSchemeName As String = cmbScheme.Text

        str = "Select * from tblSchemeMaster where SCHEME_ID=@tmpSchemeID and SCHEME_NAME=@tmpSchemeName and SCHEME_ISDELETED=False;"
        ConnectToDatabase()
        Using cmd As OleDbCommand = New OleDbCommand(str, cnn)
            ' OleDb binds parameters by position, not by name, so they are added in the same order
            ' as the placeholders in the query.
            cmd.Parameters.AddWithValue("@tmpSchemeID", vSchemeID)
            cmd.Parameters.AddWithValue("@tmpSchemeName", vSchemeName)

            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            ' When nothing matches, txtDiscount keeps whatever it held before.
            If dr.Read = True Then
                SchemeDateEnd = dr("SCHEME_DISCOUNT")
                txtDiscount.Text = SchemeDateEnd
            End If
        End Using

        If cnn.State = ConnectionState.Open Then cnn.Close()

    End Sub

    ''' <summary>
    ''' An empty search box reloads every owner with gross totals and fee checks. Otherwise the
    ''' search text is copied into txtName and the search variant of the loader runs.
    ''' </summary>
    Private Sub btnSearchScheme_Click(sender As Object, e As EventArgs) Handles btnSearchScheme.Click
        If txtSearchScheme.Text.Trim = "" Then
            LoadNamuna92023_WithSqlCalculationTotal(False)
            CalculateGrossTotalinDG()
            CheckNoticeFeeAndWarantFeeAdded()
        Else
            txtName.Text = txtSearchScheme.Text
            LoadNamuna92023_WithSqlCalculationTotalSearch(False)
        End If
        ' When rows were loaded, a checkbox column named ColCB is appended as the last column.
        ' btnApplyScheme reads this column to decide which owners get the discount.
        If dg1.Rows.Count > 0 Then
            Dim checkboxColumn As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn()
            checkboxColumn.HeaderText = "+"
            checkboxColumn.Name = "ColCB"
            Dim colCount As Integer = dg1.Columns.Count
            dg1.Columns.Insert(colCount, checkboxColumn)
            dg1.Columns("ColCB").Width = 30
            ' Places the select-all box near the top right corner of dg1.
            cbCheckAllRows.Top = dg1.Top + cbCheckAllRows.Height + 8
            cbCheckAllRows.Visible = True
            cbCheckAllRows.Size = New Size(250, 100)
            cbCheckAllRows.Left = dg1.Width - cbCheckAllRows.Width - 25
            cbCheckAllRows.Checked = True
            ' Called directly because setting Checked raises no event when the box was already
            ' ticked; this makes sure the tick-all handler runs in every case.
            cbCheckAllRows_CheckedChanged(sender, e)
            lblTotalSchemeMalmatta.Visible = True
            ' Shows the number of owners now listed in the grid.
            lblTotalSchemeMalmatta.Text = "एकूण मालमता : " & dg1.Rows.Count

        End If
    End Sub

    ''' <summary>
    ''' Collects the owner IDs from column 0 of every ticked row into a comma list, for example rows
    ''' with IDs 5, 9 and 12 give "5,9,12". It then updates those owners' rows for the selected
    ''' year.
    ''' </summary>
    Private Sub btnApplyScheme_Click(sender As Object, e As EventArgs) Handles btnApplyScheme.Click
        Cursor = Cursors.WaitCursor
        Dim muldhanIds As String = ""
        For Each row As DataGridViewRow In dg1.Rows
            dg1.UpdateCellValue(35, row.Index) 'this line need to call the event for grid cell to show the performance

            Dim mID As Integer = row.Cells(0).Value
            If row.Cells("ColCB").Value = True Then
                If Len(muldhanIds.ToString) > 0 Then
                    muldhanIds = muldhanIds & "," & mID
                Else
                    muldhanIds = mID
                End If
            End If
        Next
        ' When no row is ticked, the method shows a message and stops without touching the
        ' database.
        If muldhanIds.ToString = "" Then
            Cursor = Cursors.Arrow
            MsgBox("कृपया मालमता धारक निवडा, अथवा पुढे जातां येणार नाही, धन्यवाद!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
            Exit Sub
        End If
        Dim vSchemeID As Integer = cmbSchemeID.Text
        ' The percentage typed in the box becomes a fraction. For example, 15 becomes 0.15.
        Dim vDiscount As Double = txtDiscount.Text / 100
        Dim qry As String = ""
        ' N9_Sut is set to the sum of the six current-year taxes times the fraction, formatted to
        ' two decimals. For example, current taxes of 200+50+30+100+20+0 = 400 at 0.15 store
        ' 60.00. The fraction and the ID list are written into the SQL text; the scheme ID and
        ' year are bound as parameters, in that order.
        qry = "Update tblNamuna9YrWise Set N9_SchemeID=@tmpSchemeID, N9_Sut = Format(((Val(N9_CHALUGHAR) + Val(N9_CHALUDIWA) + Val(N9_CHALUHELTH) + Val(N9_CHALUWater) + Val(N9_CHALUSafail) + Val(N9_CHALUToilet)) * " & vDiscount & "),0.00)  where N9_N8ID IN (" & muldhanIds & ") and N9_FYR=@tmpFYR"
        ConnectToDatabase()
        Using cmd As OleDbCommand = New OleDbCommand(qry, cnn)
            cmd.Parameters.AddWithValue("@tmpSchemeID", vSchemeID)
            cmd.Parameters.AddWithValue("@tmpFYR", cmbSal.Text)
            cmd.ExecuteNonQuery()
            ' Marks the discount as applied; lblSutLava resets this to 0.
            lblSutApplied.Text = 1
        End Using
        If cnn.State = ConnectionState.Open Then cnn.Close()
        Cursor = Cursors.Arrow
        MsgBox("सूट यशस्वी प्रमाणे लागू करण्यात आली आहे धन्यवाद!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
    End Sub

    Private Sub dg1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg1.CellContentClick

    End Sub

    Private Sub dgNamuna10_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles dgNamuna10.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs the payment-history load in search mode, whereas btnPavtiAll uses "All" mode.
    ''' </summary>
    Private Sub btnPavtiShodha_Click(sender As Object, e As EventArgs) Handles btnPavtiShodha.Click
        LoadPaymentHistorySearch("Search")
    End Sub

    ''' <summary>
    ''' Each print button passes PrintNamuna9 (or one of its variants) the name of the report layout
    ''' it should print.
    ''' </summary>
    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles btnPrint9KSut.Click
        PrintNamuna9("Namuna9k2020Sut")
    End Sub
    Private Sub btnPrintLekhSut_Click(sender As Object, e As EventArgs) Handles btnPrintLekhSut.Click
        PrintNamuna9("MagniLekh2020Sut")
    End Sub
    Private Sub btnPrint9AllSut_Click(sender As Object, e As EventArgs) Handles btnPrint9AllSut.Click
        PrintNamuna9WithAutoTotalColumns("Namuna92020Sut")
    End Sub

    Private Sub btnPrintGenSut_Click(sender As Object, e As EventArgs) Handles btnPrintGenSut.Click
        PrintNamuna9("Namuna9Gen2020Sut")
    End Sub

    Private Sub btnPrintPaniSut_Click(sender As Object, e As EventArgs) Handles btnPrintPaniSut.Click
        PrintNamuna9("Namuna9W2020Sut")
    End Sub

    ''' <summary>
    ''' The two date pickers mirror each other. The mirroring stops after one round trip, because
    ''' assigning an unchanged Value does not raise ValueChanged.
    ''' </summary>
    Private Sub dtVasuliDate_ValueChanged(sender As Object, e As EventArgs) Handles dtVasuliDate.ValueChanged
        dtPavtiDate1.Value = dtVasuliDate.Value
    End Sub

    Private Sub dtPavtiDate1_ValueChanged(sender As Object, e As EventArgs) Handles dtPavtiDate1.ValueChanged
        dtVasuliDate.Value = dtPavtiDate1.Value
    End Sub

    Private Sub Label58_Click(sender As Object, e As EventArgs) Handles Label58.Click

    End Sub

    Private Sub dtStartDate_ValueChanged(sender As Object, e As EventArgs) Handles dtStartDate.ValueChanged

    End Sub

    Private Sub Label59_Click(sender As Object, e As EventArgs) Handles Label59.Click

    End Sub

    ''' <summary>
    ''' Recomputes each tax total as pending plus current for the selected village and year; house
    ''' tax also adds the penalty column. For example, pending 100, penalty 10 and current 200 give
    ''' N9_TOTALGHAR 320.
    ''' </summary>
    Private Sub CalculateNamuna9TableTotals()
        Dim qry2 As String = "UPDATE tblNamuna9YrWise SET N9_TOTALGHAR = N9_PENDINGGHAR + N9_DANDGHAR + N9_CHALUGHAR, N9_TOTALDIWA=N9_PENDINGDIWA + N9_CHALUDIWA ,N9_TOTALHELTH=N9_PENDINGHELTH + N9_CHALUHELTH , N9_TOTALWater=N9_PENDINGWater + N9_CHALUWater, N9_TOTALSafai=N9_PENDINGSafai + N9_CHALUSafail, N9_TOTALToilet=N9_PENDINGToilet + N9_CHALUToilet,N9_TOTALWaterVishesh=N9_PENDINGWaterVishesh + N9_CHALUWaterVishesh where N9_VILLAGENAME=@tmpVillage and N9_FYR=@tmpFYR"
        ConnectToDatabase()
        Using cmd As OleDbCommand = New OleDbCommand(qry2, cnn)
            cmd.Parameters.AddWithValue("@tmpVillage", cmbVillage.Text)
            cmd.Parameters.AddWithValue("@tmpFYR", cmbSal.Text)
            cmd.ExecuteNonQuery()
        End Using
        DisconnectDatabase()

    End Sub

    ''' <summary>
    ''' Shows the wait cursor while RemoveSut runs, then beeps to signal that it finished.
    ''' </summary>
    Private Sub lblRemoveSut_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblRemoveSut.LinkClicked
        Cursor = Cursors.WaitCursor
        RemoveSut()
        Beep()
        Cursor = Cursors.Arrow
    End Sub

    Private Sub txtPendingGhar_TextChanged(sender As Object, e As EventArgs) Handles txtPendingGhar.TextChanged
    End Sub

    Private Sub txtChaluGhar_TextChanged(sender As Object, e As EventArgs) Handles txtChaluGhar.TextChanged

    End Sub
    Private Sub btnPrint9AllBigSpace_Click(sender As Object, e As EventArgs) Handles btnPrint9AllBigSpace.Click
        PrintNamuna9WithAutoTotalColumnsBigSpces("Namuna92020Big")
    End Sub

    Private Sub btnPrintAllPG2Big_Click(sender As Object, e As EventArgs) Handles btnPrintAllPG2Big.Click

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        VarVillage = cmbVillage.Text
        lblSql.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees from tblApplicationNEw where App_Village=@VarVillage order by App_MalakID asc,App_SrNo asc"
        ' ReportMode selects which report frmReport builds; it is set before Show.
        ReportMode = "Namuna9p2Big"
        frmReport.Show()
    End Sub
    Private Sub btnPrint9AllPagewiseTotal_Click(sender As Object, e As EventArgs) Handles btnPrint9AllPagewiseTotal.Click
        PrintNamuna9WithAutoTotalColumnsPagewiseTotal("Namuna92020PagewiseTotal")
    End Sub
    ''' <summary>
    ''' Paints the identity columns 1, 2 and 4 white with black text, and every third column from 12
    ''' to 30 light blue.
    ''' </summary>
    Private Sub dg1_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dg1.CellFormatting
        Dim blnFlag As Boolean = False
        If e.ColumnIndex = 1 Then
            e.CellStyle.BackColor = Color.White
            e.CellStyle.ForeColor = Color.Black
            blnFlag = True
        End If
        If e.ColumnIndex = 2 Then
            e.CellStyle.BackColor = Color.White
            e.CellStyle.ForeColor = Color.Black
            blnFlag = True
        End If
        If e.ColumnIndex = 4 Then
            e.CellStyle.BackColor = Color.White
            e.CellStyle.ForeColor = Color.Black
            blnFlag = True
        End If

        If e.ColumnIndex = 12 Then
            e.CellStyle.BackColor = Color.LightBlue
            blnFlag = True
        End If

        If e.ColumnIndex = 15 Then
            e.CellStyle.BackColor = Color.LightBlue
            blnFlag = True
        End If
        If e.ColumnIndex = 18 Then
            e.CellStyle.BackColor = Color.LightBlue
            blnFlag = True
        End If
        If e.ColumnIndex = 21 Then
            e.CellStyle.BackColor = Color.LightBlue
            blnFlag = True
        End If
        If e.ColumnIndex = 24 Then
            e.CellStyle.BackColor = Color.LightBlue
            blnFlag = True
        End If
        If e.ColumnIndex = 27 Then
            e.CellStyle.BackColor = Color.LightBlue
            blnFlag = True
        End If
        If e.ColumnIndex = 30 Then
            e.CellStyle.BackColor = Color.LightBlue
            blnFlag = True
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim PreviousFinancialYear As String = "2023-2024"
        Dim CurrentFinancialYear As String = "2024-2025"

        Dim dtPrevious As New DataTable()
        Dim dtCurrent As New DataTable()

        ' Open the database connection
        ConnectToDatabase()

        ' Retrieve data from tblNamuna9YrWise for the previous financial year
        Dim queryPrevious As String = "SELECT * FROM tblNamuna9YrWise WHERE N9_FYR = @PreviousFinancialYear"
        Using adapterPrevious As New OleDbDataAdapter(queryPrevious, cnn)
            adapterPrevious.SelectCommand.Parameters.AddWithValue("@PreviousFinancialYear", PreviousFinancialYear)
            adapterPrevious.Fill(dtPrevious)
        End Using

        ' Retrieve data from tblNamuna9YrWise for the current financial year
        Dim queryCurrent As String = "SELECT * FROM tblNamuna9YrWise WHERE N9_FYR = @CurrentFinancialYear"
        Using adapterCurrent As New OleDbDataAdapter(queryCurrent, cnn)
            adapterCurrent.SelectCommand.Parameters.AddWithValue("@CurrentFinancialYear", CurrentFinancialYear)
            adapterCurrent.Fill(dtCurrent)
        End Using

        ' Iterate through the previous year's data
        For Each previousRow As DataRow In dtPrevious.Rows
            ' Find the corresponding row in the current year's data
            Dim currentRow As DataRow = Nothing
            For Each row As DataRow In dtCurrent.Rows
                Dim currentN9N8ID As Integer?
                ' Check if N9_N8ID column is DBNull and handle null values
                currentN9N8ID = Nothing
                Try
                    currentN9N8ID = If(row.IsNull("N9_N8ID"), Nothing, row.Field(Of Integer)("N9_N8ID"))
                Catch ex As Exception
                    MessageBox.Show("Error occurred while retrieving N9_N8ID: " & ex.Message)
                End Try
                Dim currentVillageName As String = If(row.IsNull("N9_VILLAGENAME"), String.Empty, row.Field(Of String)("N9_VILLAGENAME"))

                Dim previousN9N8ID As Integer = 0
                Try
                    previousN9N8ID = previousRow.Field(Of Integer)("N9_N8ID")
                Catch ex As Exception
                    MessageBox.Show("Error occurred while retrieving previousN9N8ID: " & ex.Message)
                End Try
                Dim previousVillageName As String = previousRow.Field(Of String)("N9_VILLAGENAME")

                ' Check if the values match
                If (currentN9N8ID = previousN9N8ID AndAlso currentVillageName = previousVillageName) Then
                    currentRow = row
                    Exit For
                End If
            Next

            ' If a matching row is found in the current year's data, retrieve the fields
            If currentRow IsNot Nothing Then
                Dim previousPendinggahr As Integer = currentRow.Field(Of Integer)("N9_PENDINGGHAR")
            Else
                ' Handle the case when no matching row is found in the current year's data
                MessageBox.Show("No matching row found.")
            End If
        Next

    End Sub
    Private Sub btnPrint9PaniVisheshPG2_Click(sender As Object, e As EventArgs) Handles btnPrint9PaniVisheshPG2.Click
        PrintNamuna9("Namuna9W2020ParolaPG2")
    End Sub


    ''' <summary>
    ''' Opens the column-settings panel. The calls run in dependency order: make sure the table
    ''' exists, seed it if it is empty, show it for editing, then apply the stored visibility to
    ''' dg1.
    ''' </summary>
    Private Sub LblShowHide_Click(sender As Object, e As EventArgs) Handles LblShowHide.Click
        pnlNamuna9ColumnSetting.Show()
        pnlNamuna9ColumnSetting.Location = New System.Drawing.Point(398, 117)
        pnlNamuna9ColumnSetting.Size = New Point(572, 405)

        EnsureColumnSettingTableExists()
        EnsureDefaultColumnSettings()
        LoadColumnSettingsIntoDgColumnSetting()
        LoadColumnSettings()


        Try
            dgColumnSetting.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill

            ' Positions follow the SELECT in LoadColumnSettingsIntoDgColumnSetting: 0 COL_NO, 1
            ' COL_NAME, 2 Col_Heading, 3 COL_INDEX, 4 COL_VISIBLE, 5 COL_ISUPDATED. Only the
            ' number, heading and visibility columns stay on screen.
            dgColumnSetting.Columns(1).Visible = False
            dgColumnSetting.Columns(3).Visible = False
            dgColumnSetting.Columns(5).Visible = False

            dgColumnSetting.Columns(0).HeaderText = "कॉलम क्रमांक"
            dgColumnSetting.Columns(2).HeaderText = "कॉलमचे नाव"
            dgColumnSetting.Columns(4).HeaderText = "Hide/Unhide"

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btnCloseColumnSetting_Click(sender As Object, e As EventArgs) Handles btnCloseColumnSetting.Click
        pnlNamuna9ColumnSetting.Hide()
    End Sub
    ''' <summary>
    ''' Writes each dg1 column's current position and visibility into the settings row that has the
    ''' same column name. Columns with no stored row update nothing.
    ''' </summary>
    Private Sub SaveColumnSettings()
        ConnectToDatabase()

        For Each col As DataGridViewColumn In dg1.Columns
            Dim colVisible As Integer = If(col.Visible, -1, 0) ' Convert Boolean to Integer

            Dim cmd As New OleDbCommand("
            UPDATE tblN9ColumnSetting 
            SET COL_INDEX = @COL_INDEX, COL_VISIBLE = @COL_VISIBLE, COL_ISUPDATED = @COL_ISUPDATED 
            WHERE COL_NAME = @COL_NAME", cnn)

            ' Parameters are added in the order of the placeholders, because OleDb binds by
            ' position.
            cmd.Parameters.Add("@COL_INDEX", OleDbType.Integer).Value = col.Index
            cmd.Parameters.Add("@COL_VISIBLE", OleDbType.Boolean).Value = col.Visible
            cmd.Parameters.Add("@COL_ISUPDATED", OleDbType.Date).Value = Date.Now
            cmd.Parameters.Add("@COL_NAME", OleDbType.VarChar).Value = col.Name

            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show("Error updating column settings: " & ex.Message)
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Probes the settings table with a trivial SELECT. An OleDbException is taken to mean the
    ''' table is missing, and the table is then created with Access column types.
    ''' </summary>
    Private Sub EnsureColumnSettingTableExists()
        ConnectToDatabase()

        Dim tableExists As Boolean = False

        Try
            Dim cmdCheck As New OleDbCommand("SELECT 1 FROM tblN9ColumnSetting", cnn)
            cmdCheck.ExecuteScalar() ' This will throw an exception if the table doesn't exist
            tableExists = True
        Catch ex As OleDbException
            tableExists = False
        End Try

        If Not tableExists Then
            Dim cmdCreate As New OleDbCommand("
                CREATE TABLE tblN9ColumnSetting (
                    COL_NO AUTOINCREMENT PRIMARY KEY,
                    COL_NAME TEXT(255),
                    Col_Heading TEXT(255),
                    COL_INDEX INTEGER,
                    COL_VISIBLE YESNO,
                    COL_ISUPDATED DATETIME
                )", cnn)
            cmdCreate.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Seeds the settings table only when it holds no rows. Each visible dg1 column gets one row,
    ''' numbered from 1 in column order.
    ''' </summary>
    Private Sub EnsureDefaultColumnSettings()
        ConnectToDatabase()

        ' Check if the table is empty
        Dim cmdCount As New OleDbCommand("SELECT COUNT(*) FROM tblN9ColumnSetting", cnn)
        Dim rowCount As Integer = Convert.ToInt32(cmdCount.ExecuteScalar())

        If rowCount = 0 Then
            ' Insert default column settings if the table is empty
            Dim colNo As Integer = 1 ' Start COL_NO from 1
            For Each col As DataGridViewColumn In dg1.Columns
                Dim isVisible As Boolean = col.Visible
                ' Columns already hidden at seeding time get no row, so they can never appear in
                ' dgColumnSetting or be switched back on through it.
                If isVisible Then ' Only insert if the column is visible
                    Dim colName As String = col.Name
                    Dim heading As String = col.HeaderText
                    Dim colIndex As Integer = col.Index
                    Dim isUpdated As Date = Date.Now
                    ' Access stores Yes/No as -1 for true and 0 for false.
                    Dim colVisible As Integer = If(isVisible, -1, 0) ' Convert Boolean to Integer


                    Dim cmdInsert As New OleDbCommand("
                INSERT INTO tblN9ColumnSetting (COL_NO,COL_NAME, Col_Heading, COL_INDEX, COL_VISIBLE, COL_ISUPDATED) 
                VALUES (@COL_NO, @COL_NAME, @Col_Heading, @COL_INDEX, @COL_VISIBLE, @COL_ISUPDATED)", cnn)

                    cmdInsert.Parameters.AddWithValue("@COL_NO", colNo)
                    cmdInsert.Parameters.AddWithValue("@COL_NAME", colName)
                    cmdInsert.Parameters.AddWithValue("@Col_Heading", heading)
                    cmdInsert.Parameters.AddWithValue("@COL_INDEX", colIndex)
                    cmdInsert.Parameters.AddWithValue("@COL_VISIBLE", colVisible)
                    cmdInsert.Parameters.AddWithValue("@COL_ISUPDATED", Date.Now.Date)
                    cmdInsert.ExecuteNonQuery()
                    colNo += 1 ' Increment COL_NO for the next column
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Binds every stored setting to dgColumnSetting, so the user edits the visibility cells in
    ''' place.
    ''' </summary>
    Private Sub LoadColumnSettingsIntoDgColumnSetting()
        ConnectToDatabase()

        Dim cmd As New OleDbCommand("SELECT COL_NO, COL_NAME,Col_Heading, COL_INDEX, COL_VISIBLE, COL_ISUPDATED FROM tblN9ColumnSetting", cnn)
        Dim adapter As New OleDbDataAdapter(cmd)
        Dim dt As New DataTable()

        adapter.Fill(dt)
        dgColumnSetting.DataSource = dt
    End Sub
    ''' <summary>
    ''' Applies each stored visibility flag to the dg1 column of the same name. Names that dg1 does
    ''' not contain are skipped by ToggleColumnVisibility.
    ''' </summary>
    Private Sub LoadColumnSettings()
        ConnectToDatabase()

        Dim cmd As New OleDbCommand("SELECT COL_NAME, COL_VISIBLE FROM tblN9ColumnSetting", cnn)
        Dim reader As OleDbDataReader = cmd.ExecuteReader()

        While reader.Read()
            Dim colName As String = reader("COL_NAME").ToString()
            Dim colVisible As Boolean = Convert.ToBoolean(reader("COL_VISIBLE"))

            ToggleColumnVisibility(colName, colVisible)
        End While
        reader.Close()
    End Sub

    Private Sub ToggleColumnVisibility(columnName As String, isVisible As Boolean)
        If dg1.Columns.Contains(columnName) Then
            dg1.Columns(columnName).Visible = isVisible
        End If
    End Sub
    ''' <summary>
    ''' Writes the edited visibility flags from dgColumnSetting back to their rows by COL_NO and
    ''' skips the grid's blank new-row line. dg1 only reflects the new flags the next time
    ''' LoadColumnSettings runs, which happens when the panel is opened again.
    ''' </summary>
    Private Sub SaveUserColumnSettings()
        ConnectToDatabase()

        ' Iterate through rows to get COL_NO values and visibility settings
        For Each row As DataGridViewRow In dgColumnSetting.Rows
            If Not row.IsNewRow Then
                Dim colNo As Integer = Convert.ToInt32(row.Cells("COL_NO").Value)
                Dim colVisible As Boolean = Convert.ToBoolean(row.Cells("COL_VISIBLE").Value)
                Dim colVisibleInt As Integer = If(colVisible, -1, 0) ' Convert Boolean to Integer

                Dim cmd As New OleDbCommand("
                UPDATE tblN9ColumnSetting 
                SET COL_VISIBLE = @COL_VISIBLE, COL_ISUPDATED = @COL_ISUPDATED 
                WHERE COL_NO = @COL_NO", cnn)

                ' The Boolean flag is bound directly as an OleDb Boolean; the order matches the
                ' three placeholders.
                cmd.Parameters.Add("@COL_VISIBLE", OleDbType.Boolean).Value = colVisible
                cmd.Parameters.Add("@COL_ISUPDATED", OleDbType.Date).Value = Date.Now
                cmd.Parameters.Add("@COL_NO", OleDbType.Integer).Value = colNo

                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MessageBox.Show("Error updating column settings: " & ex.Message)
                End Try
            End If
        Next
    End Sub
    Private Sub btnSaveColumnSetting_Click(sender As Object, e As EventArgs) Handles btnSaveColumnSetting.Click
        SaveUserColumnSettings()
    End Sub

    Private Sub btnPrint9AllParolaWithSafaiBigSpace_Click(sender As Object, e As EventArgs) Handles btnPrint9AllParolaWithSafaiBigSpace.Click
        PrintNamuna9("Namuna92020ParolaWithSafaiBig")
    End Sub

    Private Sub imgPrint9KColor_Click(sender As Object, e As EventArgs) Handles imgPrint9KColor.Click
        PrintNamuna9("Namuna9kColor")
    End Sub

End Class
