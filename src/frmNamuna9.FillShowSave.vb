' Loads one village's tax records into the grid dg1, fills pending and penalty cells from totals,
' recomputes row totals, prepares report queries for frmReport, sizes the grid columns, and writes
' edited rows back to tblNamuna9YrWise. The penalty rate comes from tblRate.Rate_Penalty as a
' percentage and is turned into a fraction before use. btnShowGroup_Click and btnShowImg_Click
' store it in the shared TmpNamuna9DandRate, which CalculateDGValuesDataSet1 reads, so a load must
' run before that calculation. The report handlers pass their choice to frmReport through
' ReportMode, VarVillage and lblSql1, all set before frmReport.Show.
Imports ClosedXML.Excel
Imports System.Drawing.Printing

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on dataSet.Tables(0) by fixed column positions, not names. The penalty is column 9
    ''' times TmpNamuna9DandRate, rounded to a whole number with Math.Round's default
    ''' round-half-to-even: 1250 at a rate of 0.05 gives 62.5, which becomes 62, not 63.
    ''' </summary>
    Private Sub CalculateDGValuesDataSet1()
        For Each row As DataRow In dataSet.Tables(0).Rows
            ' Every value is read through ToString then CDbl, so a DBNull gives an empty string
            ' and CDbl throws; each column read here must hold a number.
            Dim tmpGharAkar As Double = CDbl(row(9).ToString())
            row(10) = System.Math.Round(tmpGharAkar * TmpNamuna9DandRate, 0)
            ' Must follow the penalty line, because it adds the column 10 value just written to
            ' columns 9 and 11.
            row(12) = CDbl(row(9).ToString()) + CDbl(row(10).ToString()) + CDbl(row(11).ToString())
            ' Each of these six subtotals adds the two columns just before it, such as 13 plus 14
            ' into 15. Column 33 below depends on all of them, so these lines must run first.
            row(15) = CDbl(row(13).ToString()) + CDbl(row(14).ToString())
            row(18) = CDbl(row(16).ToString()) + CDbl(row(17).ToString())
            row(21) = CDbl(row(19).ToString()) + CDbl(row(20).ToString())
            row(24) = CDbl(row(22).ToString()) + CDbl(row(23).ToString())
            row(27) = CDbl(row(25).ToString()) + CDbl(row(26).ToString())
            row(30) = CDbl(row(28).ToString()) + CDbl(row(29).ToString())
            ' The grand total adds the seven subtotals plus columns 31 and 32.
            row(33) = CDbl(row(12).ToString()) + CDbl(row(15).ToString()) + CDbl(row(18).ToString()) + CDbl(row(21).ToString()) + CDbl(row(24).ToString()) + CDbl(row(27).ToString()) + CDbl(row(30).ToString()) + CDbl(row(31).ToString()) + CDbl(row(32).ToString())
        Next
    End Sub
    ''' <summary>
    ''' Fills the penalty and pending cells of every grid row from the current total cells, then
    ''' recomputes totals. The rate stays a string here and is converted to a fraction, so "18"
    ''' becomes "0.18"; a non-numeric value becomes "0".
    ''' </summary>
    Private Sub btnFill1_Click(sender As Object, ByVal e As System.EventArgs) Handles btnFill1.Click
        ' With no rows there is nothing to fill, and the rate is not read.
        If dg1.Rows.Count <= 0 Then Exit Sub
        Dim DandRate As String = ""
        Try
            DandRate = CheckFieldData("tblRate", "Rate_Penalty", "")
            If Not IsNumeric(DandRate) Then
                DandRate = CStr(0)
            Else
                DandRate = CStr(CDbl(DandRate) / 100)
            End If
        Catch ex As Exception
            ' Any failure while reading the rate ends the handler before any cell is changed.
            MsgBox("कृपया या सुविधेच्या वापरासाठी आपली प्रणाली अपडेट करून घ्यावी! अपडेट साठी संपर्क ९८७६५४३२१०", MsgBoxStyle.Information)
            Exit Sub
        End Try
        For Each r As DataGridViewRow In dg1.Rows
            Dim DandPer As Double = 0
            Dim TmpTotal As Double = 0
            Dim tmpGharAkar As Double = 0
            Dim tmpGharAllTotal As Double = 0

            ' When cbDand is unchecked the rate is 0, so rows handled by cbGhar1 get a penalty of
            ' 0 rather than keeping their old value.
            If cbDand.Checked = True Then
                DandPer = CDbl(DandRate)
            Else
                DandPer = 0
            End If
            ' Cell 6 is copied to cell 3, and cell 6 times the rate goes to cell 4. With 1000 and
            ' 0.05, cell 3 becomes 1000 and cell 4 becomes 50; unlike CalculateDGValuesDataSet1,
            ' no rounding is applied.
            If Me.cbGhar1.Checked = True Then
                tmpGharAkar = CDbl(r.Cells(6).Value)
                TmpTotal = tmpGharAkar
                tmpGharAllTotal = tmpGharAkar * DandPer
                r.Cells(3).Value = TmpTotal
                r.Cells(4).Value = tmpGharAllTotal
            End If
            ' The expression yields the source value unchanged, so cell 9 is copied into cell 7;
            ' the next two blocks do the same from 12 to 10 and from 15 to 13.
            If Me.cbDiwa1.Checked = True Then
                tmpGharAkar = CDbl(r.Cells(9).Value)
                TmpTotal = tmpGharAkar * 0 + tmpGharAkar
                r.Cells(7).Value = TmpTotal
            End If
            If Me.cbArogya1.Checked = True Then
                tmpGharAkar = CDbl(r.Cells(12).Value)
                TmpTotal = tmpGharAkar * 0 + tmpGharAkar
                r.Cells(10).Value = TmpTotal

            End If
            If Me.cbPani1.Checked = True Then
                tmpGharAkar = CDbl(r.Cells(15).Value)
                TmpTotal = tmpGharAkar * 0 + tmpGharAkar
                r.Cells(13).Value = TmpTotal
            End If


        Next
        ' Runs once after the loop, so it sees every copied value.
        CalculateDGValues()
    End Sub

    ''' <summary>
    ''' Opens frmReport inside the MDI parent in the Namuna9k1Thete mode, with the query text left
    ''' in lblSql1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReportMode = "Namuna9k1Thete"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ' Read before the cbSelAll test, so lblRowIndex must hold a valid row index even when all
        ' records are requested; otherwise CInt or the row lookup throws.
        Dim fromid As String = dg1.Rows.Item(CInt(Me.lblRowIndex.Text)).Cells(0).Value
        VarVillage = Me.cmbVillage.Text
        ' The all-records query leaves out rows with App_NoTax set. The single-record query
        ' filters only on village and the serial number from the grid's first column, so it has no
        ' App_NoTax filter.
        If cbSelAll.Checked = True Then
            Me.lblSql1.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo,App_NoticeFees,App_WarrantFees,App_Dand,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun from tblApplicationNEw where App_Village=@VarVillage and App_NoTax=False order by app_srno asc"
        Else
            Me.lblSql1.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo,App_NoticeFees,App_WarrantFees,App_Dand,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun from tblApplicationNEw where App_Village=@VarVillage and App_SrNo=" & fromid & " order by app_srno asc"
        End If

        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Does nothing unless a village is both selected and non-empty. It refreshes
    ''' TmpNamuna9DandRate as a fraction and resets it to 0 if the read fails.
    ''' </summary>
    Private Sub btnShowGroup_Click(sender As Object, ByVal e As System.EventArgs) Handles btnShowGroup.Click
        If Me.cmbVillage.SelectedIndex = -1 Then Exit Sub
        If Me.cmbVillage.Text = "" Then Exit Sub
        Dim sql As String = ""
        Dim DandRate As String = ""
        Try
            DandRate = CheckFieldData("tblRate", "Rate_Penalty", "")
            If Not IsNumeric(DandRate) Then
                TmpNamuna9DandRate = 0
            Else
                TmpNamuna9DandRate = CDbl(DandRate) / 100
            End If
        Catch ex As Exception
            MsgBox("कृपया या सुविधेच्या वापरासाठी आपली प्रणाली अपडेट करून घ्यावी! अपडेट साठी संपर्क ९८७६५४३२१०", MsgBoxStyle.Information)
            TmpNamuna9DandRate = 0
            Exit Sub
        End Try
        ' The 19 selected fields fix the grid's column order used below: totals for house, light,
        ' health and water sit at 6, 9, 12 and 15, and their pending values at 3, 7, 10 and 13.
        ' These are the cells btnFill1_Click copies between. Results are ordered by owner id, then
        ' serial number.
        sql = "Select App_SrNo,App_Village,App_name,App_PendingGharpatti,App_Dand,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_NoticeFees,App_WarrantFees,App_TotalGrossTax from tblApplicationNew where ((App_Village=@tmpVillage and App_Gram=@tmpGram and App_Taluka=@tmpTaluka)) order by App_MalakID asc,App_SrNo asc"
        AttachDataGridWithParameter(dg1, sql, "tblApplicationNew")
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' Fonts and captions are set by position from 0 to 18. If the query returns fewer columns,
        ' Columns(n) throws, and if it is reordered the captions land on the wrong data.
        dg1.Columns(0).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(1).DefaultCellStyle.Font = New Font("Kruti Dev 016", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(2).DefaultCellStyle.Font = New Font("Kruti Dev 016", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(3).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(4).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(5).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(6).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(7).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(8).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(9).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(10).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(11).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(12).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(13).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(14).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(15).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(16).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(17).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        dg1.Columns(18).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
        ' The caption strings are written for the font used in the name columns and are kept
        ' exactly as they are.
        dg1.Columns(0).HeaderText = "?kj dz"
        dg1.Columns(1).HeaderText = "xkao"
        dg1.Columns(2).HeaderText = "uko"

        dg1.Columns(3).HeaderText = "Fkfdr ?k-iVVh"
        dg1.Columns(4).HeaderText = "naM"
        dg1.Columns(5).HeaderText = "pkyq ?k-iVVh"
        dg1.Columns(6).HeaderText = ",dq.k ?k-iVVh"

        dg1.Columns(7).HeaderText = "Fkfdr fnokcRrh"
        dg1.Columns(8).HeaderText = "pkyq fnokcRrh"
        dg1.Columns(9).HeaderText = ",dq.k fnokcRrh"
        dg1.Columns(10).HeaderText = "Fkfdr vk-dj"
        dg1.Columns(11).HeaderText = "pkyq vk-dj"
        dg1.Columns(12).HeaderText = ",dq.k vk-dj"
        dg1.Columns(13).HeaderText = "Fkfdr ik.khdj"
        dg1.Columns(14).HeaderText = "pkyq ik.khdj"
        dg1.Columns(15).HeaderText = ",dq.k ik.khdj"
        dg1.Columns(16).HeaderText = "uksfVl fQ"
        dg1.Columns(17).HeaderText = "okjaV fQ "
        dg1.Columns(18).HeaderText = ",dq.k dj"

        ' The print and report buttons are enabled only after a successful load, and the total box
        ' shows the number of rows loaded.
        txtTotal.Text = dg1.Rows.Count
        btnPrint.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        btnPrint9k.Enabled = True
        Button4.Enabled = True

    End Sub

    ''' <summary>
    ''' Same flow as Button1_Click, but in the Namuna9k2 mode and without the three App_SafaiKar
    ''' fields in either query.
    ''' </summary>
    Private Sub btnPrint9K2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9K2.Click
        ReportMode = "Namuna9k2"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Dim fromid As String = dg1.Rows.Item(CInt(Me.lblRowIndex.Text)).Cells(0).Value
        VarVillage = Me.cmbVillage.Text
        If cbSelAll.Checked = True Then
            Me.lblSql1.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo,App_NoticeFees,App_WarrantFees,App_Dand from tblApplicationNEw where App_Village=@VarVillage and App_NoTax=False order by app_srno asc"
        Else
            Me.lblSql1.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo,App_NoticeFees,App_WarrantFees,App_Dand from tblApplicationNEw where App_Village=@VarVillage and App_SrNo=" & fromid & " order by app_srno asc"
        End If

        frmReport.Show()
    End Sub

    Private Sub btnShowFindImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowFindImg.Click
        btnShowFind_Click(sender, e)
    End Sub
    ''' <summary>
    ''' cbShowAllNondi is cleared before loading, so a later btnUpdateImg_Click takes its save
    ''' branch instead of the Namuna 8 import branch.
    ''' </summary>
    Private Sub btnShowImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowImg.Click
        Me.Cursor = Cursors.WaitCursor
        If cbShowAllNondi.Checked Then
            cbShowAllNondi.Checked = False
        End If
        Dim DandRate As String = ""
        Try
            DandRate = CheckFieldData("tblRate", "Rate_Penalty", "")
            If Not IsNumeric(DandRate) Then
                TmpNamuna9DandRate = 0
            Else
                TmpNamuna9DandRate = CDbl(DandRate) / 100
            End If
        Catch ex As Exception
            MsgBox("कृपया या सुविधेच्या वापरासाठी आपली प्रणाली अपडेट करून घ्यावी! अपडेट साठी संपर्क ९८७६५४३२१०", MsgBoxStyle.Information)
            TmpNamuna9DandRate = 0
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End Try
        ' Load, gross totals and the fee check run in this order. tmpDandRateForAllFunctions then
        ' gets the raw rate from the row with id 1, not divided by 100, unlike TmpNamuna9DandRate.
        Call LoadNamuna92023_WithSqlCalculationTotal(False)
        Call CalculateGrossTotalinDG()
        Call CheckNoticeFeeAndWarantFeeAdded()
        tmpDandRateForAllFunctions = CheckFieldData("TblRate", "Rate_Penalty", " Where id=1")

        ' These run after the grid is filled, and SetDGWidth runs last because it sizes whichever
        ' columns are visible at that point.
        EnsureColumnSettingTableExists()
        EnsureDefaultColumnSettings()
        LoadColumnSettings()

        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        SetDGWidth()

        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' The first three visible columns get fixed widths of 40, 120 and 290. The remaining client
    ''' width, less the row headers, is split evenly among the other visible columns, and any
    ''' leftover from the integer division goes to the last visible column.
    ''' </summary>
    Private Sub SetDGWidth()
        Dim visibleColumnCount As Integer = 0
        For Each column As DataGridViewColumn In dg1.Columns
            If column.Visible Then
                visibleColumnCount += 1
                Select Case visibleColumnCount
                    Case 1 ' First visible column
                        column.Width = 40
                    Case 2 ' Second visible column
                        column.Width = 120
                    Case 3 ' Third visible column
                        column.Width = 290
                End Select
            End If
            ' Only the first three visible columns get fixed widths; hidden columns are skipped
            ' and do not count.
            If visibleColumnCount >= 3 Then Exit For
        Next

        ' Calculate the total width of the DataGridView
        Dim totalWidth As Integer = dg1.ClientSize.Width

        ' Calculate the total width used by the first three columns and row header
        Dim usedWidth As Integer = dg1.RowHeadersWidth
        ' Adds the widths the first three visible columns now report to the row header width.
        visibleColumnCount = 0
        For Each column As DataGridViewColumn In dg1.Columns
            If column.Visible Then
                visibleColumnCount += 1
                If visibleColumnCount <= 3 Then
                    usedWidth += column.Width
                End If
            End If
            If visibleColumnCount >= 3 Then Exit For
        Next

        ' Calculate the remaining width to be distributed among other columns
        Dim remainingWidth As Integer = totalWidth - usedWidth

        ' Total number of other visible columns
        Dim otherColumnCount As Integer = 0
        ' Counts every visible column past the third, across the whole grid.
        visibleColumnCount = 0
        For Each column As DataGridViewColumn In dg1.Columns
            If column.Visible Then
                visibleColumnCount += 1
                If visibleColumnCount > 3 Then
                    otherColumnCount += 1
                End If
            End If
        Next

        ' Calculate the width to be applied to each of the other columns
        Dim otherColumnWidth As Integer = If(otherColumnCount > 0, Math.Max(0, remainingWidth \ otherColumnCount), 0)

        ' Apply the calculated width to the other columns
        visibleColumnCount = 0
        ' Each of the other visible columns gets the same share.
        For Each column As DataGridViewColumn In dg1.Columns
            If column.Visible Then
                visibleColumnCount += 1
                If visibleColumnCount > 3 Then
                    column.Width = otherColumnWidth
                End If
            End If
        Next

        ' Handle remaining width by adjusting the last visible column, if necessary
        If otherColumnCount > 0 Then
            ' With a client width of 1000, row headers of 41 and seven other columns, 509 remain:
            ' each column gets 509 \ 7 = 72, and the leftover of 509 Mod 7 = 5 goes to the last
            ' visible column, which ends at 77.
            Dim extraWidth As Integer = remainingWidth Mod otherColumnCount
            ' Scans from the right for the last visible column. visibleColumnCount still holds the
            ' total visible count from the previous loop, so the leftover is added only when more
            ' than three columns are visible.
            For i As Integer = dg1.Columns.Count - 1 To 0 Step -1
                If dg1.Columns(i).Visible Then
                    If visibleColumnCount > 3 Then
                        dg1.Columns(i).Width += extraWidth
                    End If
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The image buttons reuse the button handlers, so both paths behave the same.
    ''' </summary>
    Private Sub btnBharaImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBharaImg.Click
        btnFill1_Click(sender, e)
    End Sub

    Private Sub btnExitImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitImg.Click
        BTNEXIT_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Handler names do not match their controls; the Handles clause decides which control each one
    ''' serves. Only this one uses the auto-total print routine, and the rest pass a report name to
    ''' PrintNamuna9.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PrintNamuna9WithAutoTotalColumns("Namuna92020")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9Gen.Click
        PrintNamuna9("Namuna9Gen2020")

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9KImg.Click
        PrintNamuna9("Namuna9k2020")
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        PrintNamuna9("MagniLekh2020")
    End Sub


    ''' <summary>
    ''' Has two modes. With cbShowAllNondi checked, it rebuilds records from Namuna 8 and reloads
    ''' through the checkbox handler. Otherwise it recomputes gross totals, saves, recalculates the
    ''' table totals and shows a confirmation.
    ''' </summary>
    Private Sub btnUpdateImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateImg.Click
        Me.Cursor = Cursors.WaitCursor
        ' An empty grid restores the cursor and stops, so nothing is saved.
        If dg1.Rows.Count <= 0 Then
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        If Me.cbShowAllNondi.Checked Then

            MakeNamuna92023ToAddRecordsFromNamuna8()
            Call cbShowAllNondi_CheckedChanged(sender, e)

        Else
            CalculateGrossTotalinDG()
            Call SaveNamuna92023WithAutoTotalColumn2024()
            CalculateNamuna9TableTotals()

            MsgBox("माहिती यशस्वीरीत्या साठविण्यात आलेली आहे, धन्यवाद!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली..")
        End If

        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Writes the grid's DataTable back with only an UpdateCommand, so only rows whose state is
    ''' Modified can be saved. A row that was added or deleted makes Update throw, and the Catch
    ''' below reports it.
    ''' </summary>
    Private Sub SaveNamuna92023()
        Try
            ' Opens the shared connection only if it is closed and leaves it open afterwards.
            If cnn.State = ConnectionState.Closed Then
                cnn.Open()
            End If
            ' The adapter's SELECT is not run by Update; only the UpdateCommand set below is used.
            Dim dataAdapter As New OleDb.OleDbDataAdapter("SELECT * FROM tblNamuna9YrWise", cnn)
            ' OleDb binds ? placeholders by position, not by parameter name, so the Add calls must
            ' follow this SET list exactly, with N9_ID last for the WHERE.
            Dim updateCmd As String = "UPDATE tblNamuna9YrWise SET N9_PENDINGGHAR= ?,N9_DANDGHAR= ?,N9_CHALUGHAR= ?, N9_TOTALGHAR=?,  N9_PENDINGDIWA=?, N9_CHALUDIWA=?, N9_TOTALDIWA=?, N9_PENDINGHELTH=?, N9_CHALUHELTH=?, N9_TOTALHELTH=?, N9_PENDINGWater=?,  N9_CHALUWater=?, N9_TOTALWater=?, N9_PENDINGWaterVishesh=?, N9_CHALUWaterVishesh=?, N9_TOTALWaterVishesh=?, N9_PENDINGSafai=?,  N9_CHALUSafail=?, N9_TOTALSafai=?, N9_PENDINGToilet=?, N9_CHALUToilet=?, N9_TOTALToilet=?, N9_WarantFee=?, N9_NoticeFee=?,  N9_AllTotal=?  WHERE N9_ID = ? "
            Dim updateCommand As New OleDb.OleDbCommand(updateCmd, cnn)
            'Add parameters to the update command
            updateCommand.Parameters.Add("@N9_PENDINGGHAR", OleDb.OleDbType.Double, 4, "N9_PENDINGGHAR")
            ' Each parameter takes its value from the DataTable column named in its last argument,
            ' so the grid table must contain columns with exactly these names.
            updateCommand.Parameters.Add("@N9_DANDGHAR", OleDb.OleDbType.Double, 4, "N9_DANDGHAR")
            updateCommand.Parameters.Add("@N9_CHALUGHAR", OleDb.OleDbType.Double, 4, "N9_CHALUGHAR")
            updateCommand.Parameters.Add("@N9_TOTALGHAR", OleDb.OleDbType.Double, 4, "N9_TOTALGHAR")
            updateCommand.Parameters.Add("@N9_PENDINGDIWA", OleDb.OleDbType.Double, 4, "N9_PENDINGDIWA")
            updateCommand.Parameters.Add("@N9_CHALUDIWA", OleDb.OleDbType.Double, 4, "N9_CHALUDIWA")
            updateCommand.Parameters.Add("@N9_TOTALDIWA", OleDb.OleDbType.Double, 4, "N9_TOTALDIWA")
            updateCommand.Parameters.Add("@N9_PENDINGHELTH", OleDb.OleDbType.Double, 4, "N9_PENDINGHELTH")
            updateCommand.Parameters.Add("@N9_CHALUHELTH", OleDb.OleDbType.Double, 4, "N9_CHALUHELTH")
            updateCommand.Parameters.Add("@N9_TOTALHELTH", OleDb.OleDbType.Double, 4, "N9_TOTALHELTH")
            updateCommand.Parameters.Add("@N9_PENDINGWater", OleDb.OleDbType.Double, 4, "N9_PENDINGWater")
            updateCommand.Parameters.Add("@N9_CHALUWater", OleDb.OleDbType.Double, 4, "N9_CHALUWater")
            updateCommand.Parameters.Add("@N9_TOTALWater", OleDb.OleDbType.Double, 4, "N9_TOTALWater")
            updateCommand.Parameters.Add("@N9_PENDINGWaterVishesh", OleDb.OleDbType.Double, 4, "N9_PENDINGWaterVishesh")
            updateCommand.Parameters.Add("@N9_CHALUWaterVishesh", OleDb.OleDbType.Double, 4, "N9_CHALUWaterVishesh")
            updateCommand.Parameters.Add("@N9_TOTALWaterVishesh", OleDb.OleDbType.Double, 4, "N9_TOTALWaterVishesh")
            updateCommand.Parameters.Add("@N9_PENDINGSafai", OleDb.OleDbType.Double, 4, "N9_PENDINGSafai")
            updateCommand.Parameters.Add("@N9_CHALUSafail", OleDb.OleDbType.Double, 4, "N9_CHALUSafail")
            updateCommand.Parameters.Add("@N9_TOTALSafai", OleDb.OleDbType.Double, 4, "N9_TOTALSafai")
            updateCommand.Parameters.Add("@N9_PENDINGToilet", OleDb.OleDbType.Double, 4, "N9_PENDINGToilet")
            updateCommand.Parameters.Add("@N9_CHALUToilet", OleDb.OleDbType.Double, 4, "N9_CHALUToilet")
            updateCommand.Parameters.Add("@N9_TOTALToilet", OleDb.OleDbType.Double, 4, "N9_TOTALToilet")
            updateCommand.Parameters.Add("@N9_WarantFee", OleDb.OleDbType.Double, 4, "N9_WarantFee")
            updateCommand.Parameters.Add("@N9_NoticeFee", OleDb.OleDbType.Double, 4, "N9_NoticeFee")

            updateCommand.Parameters.Add("@N9_AllTotal", OleDb.OleDbType.Double, 4, "N9_AllTotal")
            ' Added last because it fills the WHERE placeholder, which identifies the row to
            ' update.
            updateCommand.Parameters.Add("@N9_ID", OleDb.OleDbType.Double, 4, "N9_ID")
            dataAdapter.UpdateCommand = updateCommand
            ' DirectCast throws unless dg1.DataSource is itself a DataTable, for example when it
            ' is bound through another object; the Catch below reports that too.
            Dim gridTable As DataTable = DirectCast(dg1.DataSource, DataTable)
            dataAdapter.Update(gridTable)
        Catch ex As Exception
            ' The error is shown but not raised again, so the caller cannot tell a failed save
            ' from a successful one.
            MessageBox.Show("Error saving changes: " & ex.Message)
        End Try
    End Sub

End Class
