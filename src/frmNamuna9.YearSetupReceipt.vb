Imports System.Data.OleDb

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the year list of the main village (cmbSal) with the years already made for it, as
    ''' AddPreparedNamuna9Sal does for cmbN9Gao.
    ''' </summary>
    Private Sub AddPreparedNamuna9Sal1()
        Dim sSQL As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim dr As OleDbDataReader = Nothing
        Dim tmpVillageName As String = cmbVillage.Text

        sSQL = "SELECT DISTINCT N9_FYR,N9_VILLAGENAME from tblNamuna9YrWise where N9_VILLAGENAME=@tmpVillageName"
        ConnectToDatabase()
        cmd = New OleDbCommand(sSQL, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpVillageName", tmpVillageName))
        End With
        dr = cmd.ExecuteReader()
        cmbSal.Items.Clear()
        While dr.Read
            cmbSal.Items.Add(dr("N9_FYR"))
        End While
        dr.Close()

        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        cmd = Nothing
        dr = Nothing
        tmpVillageName = Nothing
    End Sub

    Private Sub btnAddNewNamuna9_Click(sender As Object, e As EventArgs) Handles btnAddNewNamuna9.Click
        ' The panel is kept small in the designer; it is opened to the size of its contents.
        pnlNamuna9.Size = New Size(800, 540)
        pnlNamuna9.BringToFront()
        pnlNamuna9.Show()
        cmbN9Gao.Focus()
    End Sub

    ''' <summary>
    ''' Makes the register of the year in cmbSalAdd for the village in cmbN9Gao. Item 0 of
    ''' cmbDataSource makes it the old way (MakeNamuna9), item 1 the new way (MakeNamuna92023).
    ''' </summary>
    Private Sub btnMakeAndSaveN9_Click(sender As Object, e As EventArgs) Handles btnMakeAndSaveN9.Click
        If cmbSalAdd.Text = "" Then
            MsgBox("कृपया नमुना ९ साठी साल निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            cmbSalAdd.Focus()
            Exit Sub
        End If
        If cmbDataSource.SelectedIndex = -1 Then
            MsgBox("कृपया डाटा कोठून घ्यायचा ते निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            cmbDataSource.Focus()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        If cmbDataSource.SelectedIndex = 0 Then
            Call MakeNamuna9()
        Else
            Call MakeNamuna92023()
        End If

        ' The new year is offered at once in the year list of the main village.
        Call AddPreparedNamuna9Sal1()
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' PrintNamuna9 with the total columns worked out first: each total is pending plus current
    ''' (house tax adds the penalty), and the grand total adds the fees and takes off the discount,
    ''' as LoadNamuna92023_WithSqlCalculationTotal shows them.
    ''' </summary>
    Private Sub PrintNamuna9WithAutoTotalColumns(RptMode As String)
        CalculateNamuna9TableTotals()

        Dim qry As String = "UPDATE tblNamuna9YrWise SET N9_AllTotal = (N9_TOTALGHAR + N9_TOTALDIWA + N9_TOTALHELTH + N9_TOTALWater + N9_TOTALWaterVishesh + N9_TOTALSafai + N9_TOTALToilet + N9_WarantFee + N9_NoticeFee) - IIF(N9_Sut IS NULL,0,N9_Sut) where N9_VILLAGENAME=@tmpVillage and N9_FYR=@tmpFYR"
        ConnectToDatabase()
        Using cmd As OleDbCommand = New OleDbCommand(qry, cnn)
            cmd.Parameters.AddWithValue("@tmpVillage", cmbVillage.Text)
            cmd.Parameters.AddWithValue("@tmpFYR", cmbSal.Text)
            cmd.ExecuteNonQuery()
        End Using
        DisconnectDatabase()

        PrintNamuna9(RptMode)
    End Sub

    Private Sub PrintNamuna9WithAutoTotalColumnsBigSpces(RptMode As String)
        PrintNamuna9WithAutoTotalColumns(RptMode)
    End Sub

    Private Sub PrintNamuna9WithAutoTotalColumnsPagewiseTotal(RptMode As String)
        PrintNamuna9WithAutoTotalColumns(RptMode)
    End Sub

    Private Sub btnPrint9AllVasuli_Click(sender As Object, e As EventArgs) Handles btnPrint9AllVasuli.Click
        PrintVasuliPages("Namuna9AllVasuliGen")
    End Sub

    ''' <summary>
    ''' Writes the collection typed in the second row of dgNamuna10 as a new receipt (number
    ''' txtVasuliPavtiNo, date dtVasuliDate) and takes it off the property's dues for the year, the
    ''' reverse of what deleting a receipt does (DeleteVasuliPavti).
    ''' </summary>
    Private Sub SaveVasuliDataToTable()
        CalculateDGVasuli()

        ' The keys come from the demand row; AddVasuliDetailsToGrid zeroes them in the amounts row.
        Dim tmpN8DBID As Integer = dgNamuna10.Rows(0).Cells(0).Value
        Dim tmpSrNo As String = dgNamuna10.Rows(0).Cells(1).Value
        Dim tmpFYR As String = cmbSal.Text
        Dim tmpVasuliID As Integer = Val(txtVasuliPavtiNo.Text)
        Dim tmpVasuliDate As Date = dtVasuliDate.Value.Date
        Dim tmpN9DBID As Integer = Val(CheckFieldDataWithVar("tblNamuna9YrWise", "id", " where N9_FYR=@tmpFYR and N9_N8ID=@tmpN8ID", tmpFYR, tmpN8DBID))

        Dim v(23) As Double
        For i As Integer = 3 To 23
            v(i) = CDbl(dgNamuna10.Rows(1).Cells(i).Value)
        Next

        Dim strSQL As String = "Insert into tblVasuliReceipt (Vasuli_ID,Vasuli_Date,Vasuli_FYR,Vasuli_N8DBID,Vasuli_N9DBID,Vasuli_AppSRNo," &
            "Vasuli_ThakitGhar,Vasuli_DandGhar,Vasuli_ChaluGhar,Vasuli_EkunGhar,Vasuli_ThakitDiwa,Vasuli_ChaluDiwa,Vasuli_EkunDiwa," &
            "Vasuli_ThakitArogy,Vasuli_ChaluArogy,Vasuli_EkunArogy,Vasuli_ThakitPani,Vasuli_ChaluPani,Vasuli_EkunPani," &
            "Vasuli_ThakitPaniVishesh,Vasuli_ChaluPaniVishesh,Vasuli_EkunPaniVishesh,Vasuli_ThakitSafai,Vasuli_ChaluSafai,Vasuli_EkunSafai," &
            "Vasuli_ThakitToilet,Vasuli_ChaluToilet,Vasuli_EkunToilet,Vasuli_Discount,Vasuli_AllTotal,Vasuli_IsDeleted,Vasuli_PavtiBookNumber)" &
            "values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,?,?,False,?)"
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSQL, cnn)
            ' Bound by position, in the order of the column list above.
            With cmd.Parameters
                .AddWithValue("@Vasuli_ID", tmpVasuliID)
                .AddWithValue("@Vasuli_Date", tmpVasuliDate)
                .AddWithValue("@Vasuli_FYR", tmpFYR)
                .AddWithValue("@Vasuli_N8DBID", tmpN8DBID)
                .AddWithValue("@Vasuli_N9DBID", tmpN9DBID)
                .AddWithValue("@Vasuli_AppSRNo", tmpSrNo)
                For i As Integer = 3 To 21
                    .AddWithValue("@v" & i, v(i))
                Next
                .AddWithValue("@Vasuli_Discount", v(22))
                .AddWithValue("@Vasuli_AllTotal", v(23))
                .AddWithValue("@Vasuli_PavtiBookNumber", txtPavtiBookNo.Text)
            End With
            cmd.ExecuteNonQuery()
        End Using

        strSQL = "Update tblNamuna9YrWise set N9_PENDINGGHAR=N9_PENDINGGHAR-?,N9_DANDGHAR=N9_DANDGHAR-?,N9_CHALUGHAR=N9_CHALUGHAR-?," &
            "N9_PENDINGDIWA=N9_PENDINGDIWA-?,N9_CHALUDIWA=N9_CHALUDIWA-?,N9_PENDINGHELTH=N9_PENDINGHELTH-?,N9_CHALUHELTH=N9_CHALUHELTH-?," &
            "N9_PENDINGWater=N9_PENDINGWater-?,N9_CHALUWater=N9_CHALUWater-?,N9_PENDINGWaterVishesh=N9_PENDINGWaterVishesh-?,N9_CHALUWaterVishesh=N9_CHALUWaterVishesh-?," &
            "N9_PENDINGSafai=N9_PENDINGSafai-?,N9_CHALUSafail=N9_CHALUSafail-?,N9_Sut=N9_Sut-?,N9_ISLastUpdated=? where N9_FYR=? and N9_N8ID=?"
        Using cmd As New OleDbCommand(strSQL, cnn)
            With cmd.Parameters
                For Each i As Integer In New Integer() {3, 4, 5, 7, 8, 10, 11, 13, 14, 16, 17, 19, 20, 22}
                    .AddWithValue("@v" & i, v(i))
                Next
                .AddWithValue("@tmpDate", Date.Now.Date)
                .AddWithValue("@tmpFYR", tmpFYR)
                .AddWithValue("@tmpN8ID", tmpN8DBID)
            End With
            cmd.ExecuteNonQuery()
        End Using
        DisconnectDatabase()

        ' The receipt number is kept for btnPrintGharImg, and the register is reloaded so the grid
        ' shows the dues left.
        lblVasuliID.Text = tmpVasuliID
        dgNamuna10.Rows.Clear()
        LoadNamuna92023_WithSqlCalculationTotal(False)
    End Sub

    ''' <summary>
    ''' Prints the receipt last saved from the collection panel, as btnPrintPavti1 prints one from
    ''' the receipt history.
    ''' </summary>
    Private Sub btnPrintGharImg_Click(sender As Object, e As EventArgs) Handles btnPrintGharImg.Click
        If Val(lblVasuliID.Text) = 0 Then Exit Sub

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None

        VarVillage = cmbVillage.Text
        lblSql.Text = "Select tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_Name,tblApplicationNew.App_BhogwatdarName,tblVasuliReceipt.Vasuli_ID,tblApplicationNew.App_Village,tblVasuliReceipt.Vasuli_Date,tblVasuliReceipt.Vasuli_FYR,tblVasuliReceipt.Vasuli_ThakitGhar,tblVasuliReceipt.Vasuli_DandGhar,tblVasuliReceipt.Vasuli_ChaluGhar,tblVasuliReceipt.Vasuli_EkunGhar,tblVasuliReceipt.Vasuli_ThakitDiwa,tblVasuliReceipt.Vasuli_ChaluDiwa,tblVasuliReceipt.Vasuli_EkunDiwa,tblVasuliReceipt.Vasuli_ThakitArogy, tblVasuliReceipt.Vasuli_ChaluArogy,tblVasuliReceipt.Vasuli_EkunArogy,tblVasuliReceipt.Vasuli_ThakitPani,tblVasuliReceipt.Vasuli_ChaluPani,tblVasuliReceipt.Vasuli_EkunPani,tblVasuliReceipt.Vasuli_ThakitPaniVishesh,tblVasuliReceipt.Vasuli_ChaluPaniVishesh,tblVasuliReceipt.Vasuli_EkunPaniVishesh,tblVasuliReceipt.Vasuli_ThakitSafai,tblVasuliReceipt.Vasuli_ChaluSafai,tblVasuliReceipt.Vasuli_EkunSafai,tblVasuliReceipt.Vasuli_ThakitToilet,tblVasuliReceipt.Vasuli_ChaluToilet,tblVasuliReceipt.Vasuli_EkunToilet,tblVasuliReceipt.Vasuli_AllTotal,tblVasuliReceipt.Vasuli_PavtiBookNumber, tblVasuliReceipt.Vasuli_Discount from tblApplicationNew inner join tblVasuliReceipt on tblApplicationNew.ID=tblVasuliReceipt.Vasuli_N8DBID  where tblVasuliReceipt.Vasuli_ID=" & Val(lblVasuliID.Text) & " and tblVasuliReceipt.Vasuli_FYR='" & cmbSal.Text.Replace("'", "''") & "'"
        ReportMode = "Namuna10Receipt2020"

        frmReport.CrystalReportViewer1.Zoom(75)
        frmReport.CrystalReportViewer1.ShowPrintButton = False
        frmReport.CrystalReportViewer1.ShowExportButton = False
        frmReport.Show()
    End Sub

    ''' <summary>
    ''' The print-setting panel is dragged by its background, as on the Namuna 8 form.
    ''' </summary>
    Private Sub pnlPrintSetting_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlPrintSetting.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub pnlPrintSetting_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlPrintSetting.MouseMove
        If allowCoolMove Then
            pnlPrintSetting.Location = New Point(pnlPrintSetting.Location.X + e.X - myCoolPoint.X, pnlPrintSetting.Location.Y + e.Y - myCoolPoint.Y)
        End If
    End Sub

    Private Sub pnlPrintSetting_MouseUp(sender As Object, e As MouseEventArgs) Handles pnlPrintSetting.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub

End Class
