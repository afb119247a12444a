' Copies the selected grid row into the receipt form, prepares report SQL for the shared report
' form, and recalculates tax totals in place over fixed column positions. The selected row is
' identified by the integer text held in lblRowIndex. Each report button sets ReportMode,
' VarVillage and the query text in lblSql or lblSql1 before showing frmReport, and runs no query
' itself. The calculation routines write each tax head's total from its neighbouring component
' columns, work out the penalty as the pending amount times TmpNamuna9DandRate rounded to a whole
' number, and then write a row grand total.
Imports ClosedXML.Excel
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the receipt form first and then fills its text boxes from the selected row, so the
    ''' default instance is loaded before its controls are set; CInt raises an exception if
    ''' lblRowIndex does not hold an integer.
    ''' </summary>
    Private Sub btnNamuna10_Click(sender As Object, e As EventArgs) Handles btnNamuna10.Click
        With frmNamuna10Receipt
            .MdiParent = MDI
            .StartPosition = FormStartPosition.CenterParent
            .MaximizeBox = False
            .MinimizeBox = False
            .TopMost = True

            .Show()

            ' Column layout assumed here: 0 property number, 2 name, 3 to 6 pending, penalty,
            ' current and total house tax, then pending, current and total triples for the other
            ' three heads at 7 to 9, 10 to 12 and 13 to 15.
            .txtName.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(2).Value
            .txtPropNo.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(0).Value

            .txtPendingGhar.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(3).Value
            ' A blank, DBNull or text penalty cell is shown as 0 rather than copied across.
            If Not IsNumeric(dg1.Rows(CInt(lblRowIndex.Text)).Cells(4).Value) Then
                .txtDand.Text = CStr(0)
            Else
                .txtDand.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(4).Value
            End If
            .txtChaluGhar.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(5).Value
            .txtTotalGhar.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(6).Value

            .txtPendingDiwa.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(7).Value
            .txtChaluDiwa.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(8).Value
            .txtTotalDiwa.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(9).Value

            .txtPendingArogya.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(10).Value
            .txtChaluArogya.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(11).Value
            .txtTotalArogya.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(12).Value

            .txtPendingPani.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(13).Value
            .txtChaluPani.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(14).Value
            .txtTotalPani.Text = dg1.Rows(CInt(lblRowIndex.Text)).Cells(15).Value
        End With
    End Sub
    Private Sub btnPrint9Genp2_Click(sender As Object, e As EventArgs) Handles btnPrint9Genp2.Click
        ' The SQL is only stored as text, with @Varvillage left as a placeholder; the village it
        ' refers to is handed over through VarVillage.
        ReportMode = "Namuna9Genp2"
        With frmReport
            .MdiParent = MDI
            .ControlBox = False
            .Dock = DockStyle.Fill
            .FormBorderStyle = FormBorderStyle.None
            VarVillage = cmbVillage.Text
            lblSql.Text = "Select App_SrNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees" _
                        & " from tblApplicationNew where App_Village=@Varvillage order by App_SrNo asc"
            .Show()
        End With
    End Sub

    Private Sub btnPrintPaniP2_Click(sender As Object, e As EventArgs) Handles btnPrintPaniP2.Click
        ReportMode = "Namuna9Panip2"
        With frmReport
            .MdiParent = MDI
            .ControlBox = False
            .Dock = DockStyle.Fill
            .FormBorderStyle = FormBorderStyle.None
            VarVillage = cmbVillage.Text
            ' When checked, the query also drops rows whose App_20_total1 equals the text '0'.
            ' Both branches sort by App_MalakID and then App_SrNo, unlike the village-wide report
            ' above, which sorts by App_SrNo only.
            Select Case cbRemoveNilPani.Checked
                Case False
                    lblSql.Text = "Select App_SrNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees" _
                    & " from tblApplicationNew where App_Village=@Varvillage order by App_MalakID asc,App_SrNo asc"
                Case True
                    lblSql.Text = "Select App_SrNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees" _
                                                  & " from tblApplicationNew where App_Village=@Varvillage and ( not App_20_total1='0') order by App_MalakID asc,App_SrNo asc"
            End Select
            .Show()
        End With
    End Sub

    Private Sub btnMagniLekh_Click(sender As Object, e As EventArgs) Handles btnMagniLekh.Click
        ReportMode = "MagniLekh"
        With frmReport
            .MdiParent = MDI
            .ControlBox = False
            .Dock = DockStyle.Fill
            .FormBorderStyle = FormBorderStyle.None

            Dim SrNo As String
            ' The serial number comes from column 0 of the selected row and is used only when the
            ' select-all box is unchecked.
            SrNo = dg1.Rows(CInt(lblRowIndex.Text)).Cells(0).Value
            VarVillage = cmbVillage.Text

            ' Select-all returns every row of the village that is not flagged App_NoTax, ordered
            ' by serial number; otherwise only the selected serial number is matched.
            If cbSelAll.Checked Then
                lblSql1.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo,App_NoticeFees,App_WarrantFees,App_7,App_Village,App_Gram,App_WifeName,App_BhogwatdarName from tblApplicationNEw where App_Village=@VarVillage  and App_NoTax=False order by App_SrNo asc"
            Else
                ' CDbl raises an exception if the cell is not numeric. Formatting with the
                ' invariant culture keeps a '.' decimal separator in the SQL text whatever the
                ' machine locale, so 12.5 is written as "12.5" and never "12,5".
                Dim SrNoValue As Double = CDbl(SrNo)
                lblSql1.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo,App_NoticeFees,App_WarrantFees,App_7,App_Village,App_Gram,App_WifeName,App_BhogwatdarName from tblApplicationNEw where App_Village=@VarVillage and App_SrNo=" & SrNoValue.ToString(System.Globalization.CultureInfo.InvariantCulture) & ""
            End If

            .Show()
        End With
    End Sub

    Private Sub btnShowFind_Click(sender As Object, e As EventArgs) Handles btnShowFind.Click
        pnlSearch.Visible = True
    End Sub

    Private Sub btnExitSearch_Click(sender As Object, e As EventArgs)
        ' Hiding the panel also clears the search text, so the next search starts empty.
        pnlSearch.Visible = False
        txtName.Text = ""
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtName_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Pressing Enter in txtName runs the same handler as the search button.
        If e.KeyChar = ControlChars.Cr Then
            btnSearch_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' For each ticked head, copies the value one column to the right into the pending column and
    ''' sets the total to the two added together. For example, a cell 4 of 150 makes cell 3 150 and
    ''' cell 5 300. Column 18 is then reset to the sum of columns 5, 8, 11 and 14 for every row,
    ''' ticked or not. CDbl raises an exception on a blank or DBNull cell.
    ''' </summary>
    Private Sub SetPendingTax()
        Dim Tmp1, Tmp2, Tmp3, Tmp4 As String
        Tmp1 = 0
        Tmp2 = 0
        Tmp3 = 0
        Tmp4 = 0
        For Each row As DataGridViewRow In dg1.Rows
            ' The copy must come before the sum, because the sum reads the value that was just
            ' copied.
            If cbGhar1.Checked Then
                row.Cells(3).Value = row.Cells(4).Value
                row.Cells(5).Value = CDbl(row.Cells(3).Value) + CDbl(row.Cells(4).Value)
            End If
            If cbDiwa1.Checked Then
                row.Cells(6).Value = row.Cells(7).Value
                row.Cells(8).Value = CDbl(row.Cells(6).Value) + CDbl(row.Cells(7).Value)
            End If
            If cbArogya1.Checked Then
                row.Cells(9).Value = row.Cells(10).Value
                row.Cells(11).Value = CDbl(row.Cells(9).Value) + CDbl(row.Cells(10).Value)
            End If
            If cbPani.Checked Then
                row.Cells(12).Value = row.Cells(13).Value
                row.Cells(14).Value = CDbl(row.Cells(12).Value) + CDbl(row.Cells(13).Value)
            End If
            row.Cells(18).Value = CDbl(row.Cells(5).Value) + CDbl(row.Cells(8).Value) + CDbl(row.Cells(11).Value) + CDbl(row.Cells(14).Value)
        Next
    End Sub
    Private Sub btnFill_Click(sender As Object, e As EventArgs) Handles btnFill.Click
        ' With an empty grid there is nothing to fill, so the user is told to press the show
        ' button first and try again.
        If dg1.Rows.Count <= 0 Then
            MsgBox("कृपया पहिले  दाखवा बटन दाबा, आणि नंतर प्रयत्न करा, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
            Exit Sub
        End If

        SetPendingTax()
    End Sub
    ''' <summary>
    ''' Older column layout: pending house tax in 4, penalty in 5, current in 6 and total in 7; the
    ''' remaining heads come in pairs with their total in the third column, and the grand total is
    ''' in 28.
    ''' </summary>
    Private Sub CalculateDGValues()

        dg1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        For Each Row As DataGridViewRow In dg1.Rows
            Dim TmpValue As Double
            For j = 4 To 28
                ' Blank or non-numeric cells in 4 to 28 become 0 so that the CDbl sums below do
                ' not fail.
                If Row.Cells(j).Value.ToString = "" Or Not IsNumeric(Row.Cells(j).Value) Then
                    Row.Cells(j).Value = 0
                End If
            Next
            TmpValue = CDbl(Row.Cells(4).Value)
            ' Math.Round with no mode uses banker's rounding. For example, 1000 × 0.05 gives 50,
            ' and a product of 2.5 becomes 2, not 3.
            Row.Cells(5).Value = Math.Round(TmpValue * TmpNamuna9DandRate, 0)       'Dand Calculate

            ' The house-tax total includes the penalty just written to column 5, so the penalty
            ' must be worked out first.
            Row.Cells(7).Value = CDbl(Row.Cells(4).Value) + CDbl(Row.Cells(5).Value) + CDbl(Row.Cells(6).Value)            ''Ghar
            Row.Cells(10).Value = CDbl(Row.Cells(8).Value) + CDbl(Row.Cells(9).Value)            ''Diwa
            Row.Cells(13).Value = CDbl(Row.Cells(11).Value) + CDbl(Row.Cells(12).Value)          ''Arogya
            Row.Cells(16).Value = CDbl(Row.Cells(14).Value) + CDbl(Row.Cells(15).Value)          ''Pani
            Row.Cells(19).Value = CDbl(Row.Cells(17).Value) + CDbl(Row.Cells(18).Value)          ''Ekun Vi
            Row.Cells(22).Value = CDbl(Row.Cells(20).Value) + CDbl(Row.Cells(21).Value)          ''Rastha
            Row.Cells(25).Value = CDbl(Row.Cells(23).Value) + CDbl(Row.Cells(24).Value)          ''Diva Vi - '22new

            ' The grand total adds the seven head totals (7, 10, 13, 16, 19, 22, 25) plus the
            ' stand-alone columns 26 and 27.
            Row.Cells(28).Value = CDbl(Row.Cells(7).Value) + CDbl(Row.Cells(10).Value) + CDbl(Row.Cells(13).Value) + CDbl(Row.Cells(16).Value) + CDbl(Row.Cells(19).Value) + CDbl(Row.Cells(22).Value) + CDbl(Row.Cells(25).Value) + CDbl(Row.Cells(26).Value) + CDbl(Row.Cells(27).Value)  ''Namuna Ekun Kar
        Next
        ' Runs only after every row has been updated, so the gross totals see the final row
        ' values.
        CalculateGrossTotalinDG()

    End Sub
    ''' <summary>
    ''' The 2023 layout shifts everything right: pending house tax in 9, penalty in 10, current in
    ''' 11, total in 12, pairs summed into 15, 18, 21, 24, 27 and 30, and the grand total in 33. No
    ''' cells are cleaned first, so a blank or text cell makes CDbl raise an exception.
    ''' </summary>
    Private Sub CalculateDGValues2023()

        dg1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        For Each Row As DataGridViewRow In dg1.Rows
            Dim TmpValue As Double
            TmpValue = CDbl(Row.Cells(9).Value)
            Row.Cells(10).Value = Math.Round(TmpValue * TmpNamuna9DandRate, 0)       'Dand Calculate

            Row.Cells(12).Value = CDbl(Row.Cells(9).Value) + CDbl(Row.Cells(10).Value) + CDbl(Row.Cells(11).Value)            ''Ghar
            Row.Cells(15).Value = CDbl(Row.Cells(13).Value) + CDbl(Row.Cells(14).Value)            ''Diwa
            Row.Cells(18).Value = CDbl(Row.Cells(16).Value) + CDbl(Row.Cells(17).Value)            ''Arogya

            Row.Cells(21).Value = CDbl(Row.Cells(19).Value) + CDbl(Row.Cells(20).Value)          ''Pani
            Row.Cells(24).Value = CDbl(Row.Cells(22).Value) + CDbl(Row.Cells(23).Value)          ''Siwage
            Row.Cells(27).Value = CDbl(Row.Cells(25).Value) + CDbl(Row.Cells(26).Value)          ''Shikshan
            Row.Cells(30).Value = CDbl(Row.Cells(28).Value) + CDbl(Row.Cells(29).Value)          ''Mank karmachari
            Row.Cells(33).Value = CDbl(Row.Cells(12).Value) + CDbl(Row.Cells(15).Value) + CDbl(Row.Cells(18).Value) + CDbl(Row.Cells(21).Value) + CDbl(Row.Cells(24).Value) + CDbl(Row.Cells(27).Value) + CDbl(Row.Cells(30).Value) + CDbl(Row.Cells(31).Value) + CDbl(Row.Cells(32).Value)  ''Namuna Ekun Kar


        Next
    End Sub

    ''' <summary>
    ''' Same 2023 layout, done in two passes. The first pass zeroes bad cells in 9 to 12 and works
    ''' out the penalty and house-tax total. The second pass zeroes 13 to 32 and computes the other
    ''' heads and the grand total, which reads column 12 from the first pass.
    ''' </summary>
    Private Sub CalculateDGValues2023ZennorenSir()

        dg1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        For Each Row As DataGridViewRow In dg1.Rows
            Dim TmpValue As Double
            For j = 9 To 12
                ' OrElse tests for Nothing before calling ToString, and IsNumeric also catches
                ' DBNull, so every such cell becomes 0.
                If (Row.Cells(j).Value Is Nothing OrElse String.IsNullOrWhiteSpace(Row.Cells(j).Value.ToString)) Or Not IsNumeric(Row.Cells(j).Value) Then
                    Row.Cells(j).Value = 0
                End If
            Next
            TmpValue = CDbl(Row.Cells(9).Value)
            Row.Cells(10).Value = Math.Round(TmpValue * TmpNamuna9DandRate, 0)       'Dand Calculate

            Row.Cells(12).Value = CDbl(Row.Cells(9).Value) + CDbl(Row.Cells(10).Value) + CDbl(Row.Cells(11).Value)            ''Ghar

        Next

        For Each Row As DataGridViewRow In dg1.Rows

            For j = 13 To 32
                If (Row.Cells(j).Value Is Nothing OrElse String.IsNullOrWhiteSpace(Row.Cells(j).Value.ToString)) Or Not IsNumeric(Row.Cells(j).Value) Then
                    Row.Cells(j).Value = 0
                End If
            Next

            Row.Cells(15).Value = CDbl(Row.Cells(13).Value) + CDbl(Row.Cells(14).Value)            ''Diwa
            Row.Cells(18).Value = CDbl(Row.Cells(16).Value) + CDbl(Row.Cells(17).Value)            ''Arogya

            Row.Cells(21).Value = CDbl(Row.Cells(19).Value) + CDbl(Row.Cells(20).Value)          ''Pani
            Row.Cells(24).Value = CDbl(Row.Cells(22).Value) + CDbl(Row.Cells(23).Value)          ''Siwage
            Row.Cells(27).Value = CDbl(Row.Cells(25).Value) + CDbl(Row.Cells(26).Value)          ''Shikshan
            Row.Cells(30).Value = CDbl(Row.Cells(28).Value) + CDbl(Row.Cells(29).Value)          ''Mank karmachari
            Row.Cells(33).Value = CDbl(Row.Cells(12).Value) + CDbl(Row.Cells(15).Value) + CDbl(Row.Cells(18).Value) + CDbl(Row.Cells(21).Value) + CDbl(Row.Cells(24).Value) + CDbl(Row.Cells(27).Value) + CDbl(Row.Cells(30).Value) + CDbl(Row.Cells(31).Value) + CDbl(Row.Cells(32).Value)  ''Namuna Ekun Kar


        Next
    End Sub

    ''' <summary>
    ''' Applies the 2023 column layout to the rows of the first table in dataSet rather than to the
    ''' grid cells. Each value goes through ToString before CDbl, so a DBNull field becomes an empty
    ''' string and CDbl raises an exception.
    ''' </summary>
    Private Sub CalculateDGValuesDataSet()

        For Each Row As DataRow In dataSet.Tables(0).Rows
            Dim TmpValue As Double

            TmpValue = CDbl(Row(9).ToString)
            ' Row(10) is written before Row(12) reads it, so the house-tax total includes the new
            ' penalty.
            Row(10) = Math.Round(TmpValue * TmpNamuna9DandRate, 0)       'Dand Calculate

            Row(12) = CDbl(Row(9).ToString) + CDbl(Row(10).ToString) + CDbl(Row(11).ToString)            ''Ghar
            Row(15) = CDbl(Row(13).ToString) + CDbl(Row(14).ToString)            ''Diwa
            Row(18) = CDbl(Row(16).ToString) + CDbl(Row(17).ToString)            ''Arogya

            Row(21) = CDbl(Row(19).ToString) + CDbl(Row(20).ToString)          ''Pani
            Row(24) = CDbl(Row(22).ToString) + CDbl(Row(23).ToString)          ''Siwage
            Row(27) = CDbl(Row(25).ToString) + CDbl(Row(26).ToString)          ''Shikshan
            Row(30) = CDbl(Row(28).ToString) + CDbl(Row(29).ToString)          ''Mank karmachari
            Row(33) = CDbl(Row(12).ToString) + CDbl(Row(15).ToString) + CDbl(Row(18).ToString) + CDbl(Row(21).ToString) + CDbl(Row(24).ToString) + CDbl(Row(27).ToString) + CDbl(Row(30).ToString) + CDbl(Row(31).ToString) + CDbl(Row(32).ToString)  ''Namuna Ekun Kar
        Next
    End Sub

End Class
