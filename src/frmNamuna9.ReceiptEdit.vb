' Saves edits to an existing receipt and carries the resulting change in dues into the year-wise
' table and into the on-screen grid. The save button calls UpdatePavtiDetails, which rewrites the
' receipt row picked out by the selected dgPavti row and then calls UpdateAndAdjustPavtiAmount.
' That method adds the balance text boxes to tblNamuna9YrWise and to the matching dg1 row.
' lblPavtiRowIndex names the receipt row being edited, lblRowIndex receives the dg1 row that was
' adjusted, and the shared cnn connection is opened only when it is found closed. The remaining
' handlers keep dg1's ColCB checkbox column and the dand option in step with the user's choices.
Imports QRCoder
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClosedXML.Excel
Imports System.Data.OleDb

Partial Public Class frmNamuna9
    Inherits Form

    ''' <summary>
    ''' Writes the edited receipt back to tblVasuliReceipt, then applies the dues adjustment. On any
    ''' failure it shows the message and rethrows, so the caller can tell whether the save went
    ''' through.
    ''' </summary>
    Private Sub UpdatePavtiDetails()
        ' The label text is converted to Integer implicitly, so it must hold a valid dgPavti row
        ' index; anything else throws before any database work.
        Dim ptrRowIndex As Integer = lblPavtiRowIndex.Text
        Dim ptrDate As Date = dtPavtiDate1.Value.Date
        Dim ptrPaymentMode As String = cmbPaymentMode.Text
        Dim ptrTRID As String = txtTrID.Text
        Dim ptrPavtiNumber As String = txtPavtiBookNo1.Text
        Dim tmpLoadedEkunTax As Boolean = False
        Dim tmpVasuliID As Integer
        Dim tmpVasuliDate As Date
        Dim tmpVasuliFYR As String
        Dim tmpN8DBID As Integer
        ' The key columns come from the grid row as it was loaded, not from the edit controls. If
        ' the user changed the date, the WHERE clause still matches on the old Vasuli_Date while
        ' Vasuli_Date is set to the new one.
        tmpVasuliID = dgPavti.Rows(ptrRowIndex).Cells(1).Value
        tmpVasuliDate = dgPavti.Rows(ptrRowIndex).Cells(2).Value
        tmpVasuliFYR = dgPavti.Rows(ptrRowIndex).Cells(3).Value
        tmpN8DBID = dgPavti.Rows(ptrRowIndex).Cells(4).Value

        ' Each text box is converted to Double implicitly. Empty or non-numeric text throws
        ' InvalidCastException here, before anything is written.
        Dim tmpPendingGharkar As Double = txtPendingGhar.Text
        Dim tmpDandGharkar As Double = txtDand.Text
        Dim tmpChaluGharkar As Double = txtChaluGhar.Text
        Dim tmpEkunGharkar As Double = txtTotalGhar.Text

        Dim tmpPendingDiwakar As Double = txtPendingDiwa.Text
        Dim tmpChaluDiwakar As Double = txtChaluDiwa.Text
        Dim tmpEkunDiwakar As Double = txtTotalDiwa.Text

        Dim tmpPendingArogyakar As Double = txtPendingArogya.Text
        Dim tmpChaluArogyakar As Double = txtChaluArogya.Text
        Dim tmpEkunArogyakar As Double = txtTotalArogya.Text

        Dim tmpPendingSamanyPanikar As Double = txtPendingSamanyPanikar.Text
        Dim tmpChaluSamanyPanikar As Double = txtChaluSamanyPanikar.Text
        Dim tmpEkunSamanyPanikar As Double = txtTotalSamanyPanikar.Text

        Dim tmpPendingVisheshPanikar As Double = txtPendingVisheshPanikar.Text
        Dim tmpChaluVisheshPanikar As Double = txtChaluVisheshPanikar.Text
        Dim tmpEkunVisheshPanikar As Double = txtTotalVisheshPanikar.Text

        Dim tmpPendingSafaikar As Double = txtPendingSafaikar.Text
        Dim tmpChaluSafaikar As Double = txtChaluSafaikar.Text
        Dim tmpEkunSafaikar As Double = txtTotalSafaikar.Text

        Dim tmpPendingToiletkar As Double = txtPendingToiletkar.Text
        Dim tmpChaluToiletkar As Double = txtChaluToiletkar.Text
        Dim tmpEkunToiletkar As Double = txtTotalToiletkar.Text

        Dim tmpChaluDiscount As Double = txtChaluSut.Text
        Dim tmpAllTotal As Double = txtAllTotal.Text
        Dim tmpQuery As String
        ' Rewrites every amount column with the edited values rather than adding to them. The row
        ' is matched on all four key values read from dgPavti.
        tmpQuery = "Update tblVasuliReceipt set Vasuli_Date=@tmpPavtiDate, Vasuli_ThakitGhar=@tmpPendingGharkar, Vasuli_DandGhar=@tmpDandGhar, " &
            "Vasuli_ChaluGhar=@tmpChaluGharkar, Vasuli_EkunGhar=@tmpEkunGharkar, Vasuli_ThakitDiwa=@tmpPendingDiwakar, " &
            "Vasuli_ChaluDiwa=@tmpChaluDiwakar, Vasuli_EkunDiwa=@tmpEkunDiwakar, Vasuli_ThakitArogy=@tmpPendingArogyakar, " &
            "Vasuli_ChaluArogy=@tmpChaluArogyakar, Vasuli_EkunArogy=@tmpEkunArogyakar, Vasuli_ThakitPani=@tmpPendingSamanyPanikar, " &
            "Vasuli_ChaluPani=@tmpChaluSamanyPanikar, Vasuli_EkunPani=@tmpEkunSamanyPanikar, Vasuli_ThakitSafai=@tmpPendingSafaikar, " &
            "Vasuli_ChaluSafai=@tmpChaluSafaikar, Vasuli_EkunSafai=@tmpEkunSafaikar, Vasuli_ThakitToilet=@tmpPendingToiletkar, " &
            "Vasuli_ChaluToilet=@tmpChaluToiletkar, Vasuli_EkunToilet=@tmpEkunToiletkar, Vasuli_AllTotal=@tmpAllTotal, " &
            "Vasuli_ThakitPaniVishesh=@tmpPendingVisheshPanikar, Vasuli_ChaluPaniVishesh=@tmpChaluVisheshPanikar, " &
            "Vasuli_EkunPaniVishesh=@tmpEkunVisheshPanikar, Vasuli_PavtiBookNumber=@tmpPavtiBookNumber, Vasuli_PaymentMode=@tmpPaymentMode, " &
            "Vasuli_PavtiTRID=@tmpTrID, Vasuli_Discount=@tmpDiscount where Vasuli_ID=@tmpVasuliID and Vasuli_Date=@tmpVasuliDate " &
            "AND Vasuli_FYR=@tmpVasuliFYR and Vasuli_N8DBID=@tmpN8DBID"
        ' cnn is shared with the rest of the form and is only opened here when it is closed; an
        ' open connection is reused as is.
        If cnn.State = ConnectionState.Closed Then
            ConnectToDatabase()
        End If
        Using cmd As New OleDbCommand(tmpQuery, cnn)
            ' OleDb binds parameters by position, not by name, so these AddWithValue calls must
            ' stay in the same order as the @ placeholders in tmpQuery. The 32 entries here follow
            ' the SET list and then the four WHERE keys.
            With cmd.Parameters
                .AddWithValue("@tmpPavtiDate", ptrDate)
                .AddWithValue("@tmpPendingGharkar", tmpPendingGharkar)
                .AddWithValue("@tmpDandGhar", tmpDandGharkar)
                .AddWithValue("@tmpChaluGharkar", tmpChaluGharkar)
                .AddWithValue("@tmpEkunGharkar", tmpEkunGharkar)
                .AddWithValue("@tmpPendingDiwakar", tmpPendingDiwakar)
                .AddWithValue("@tmpChaluDiwakar", tmpChaluDiwakar)
                .AddWithValue("@tmpEkunDiwakar", tmpEkunDiwakar)
                .AddWithValue("@tmpPendingArogyakar", tmpPendingArogyakar)
                .AddWithValue("@tmpChaluArogyakar", tmpChaluArogyakar)
                .AddWithValue("@tmpEkunArogyakar", tmpEkunArogyakar)
                .AddWithValue("@tmpPendingSamanyPanikar", tmpPendingSamanyPanikar)
                .AddWithValue("@tmpChaluSamanyPanikar", tmpChaluSamanyPanikar)
                .AddWithValue("@tmpEkunSamanyPanikar", tmpEkunSamanyPanikar)
                .AddWithValue("@tmpPendingSafaikar", tmpPendingSafaikar)
                .AddWithValue("@tmpChaluSafaikar", tmpChaluSafaikar)
                .AddWithValue("@tmpEkunSafaikar", tmpEkunSafaikar)
                .AddWithValue("@tmpPendingToiletkar", tmpPendingToiletkar)
                .AddWithValue("@tmpChaluToiletkar", tmpChaluToiletkar)
                .AddWithValue("@tmpEkunToiletkar", tmpEkunToiletkar)
                .AddWithValue("@tmpAllTotal", tmpAllTotal)
                .AddWithValue("@tmpPendingVisheshPanikar", tmpPendingVisheshPanikar)
                .AddWithValue("@tmpChaluVisheshPanikar", tmpChaluVisheshPanikar)
                .AddWithValue("@tmpEkunVisheshPanikar", tmpEkunVisheshPanikar)
                .AddWithValue("@tmpPavtiBookNumber", ptrPavtiNumber)
                .AddWithValue("@tmpPaymentMode", ptrPaymentMode)
                .AddWithValue("@tmpTrID", ptrTRID)
                .AddWithValue("@tmpDiscount", tmpChaluDiscount)
                .AddWithValue("@tmpVasuliID", tmpVasuliID)
                .AddWithValue("@tmpVasuliDate", tmpVasuliDate)
                .AddWithValue("@tmpVasuliFYR", tmpVasuliFYR)
                .AddWithValue("@tmpN8DBID", tmpN8DBID)
            End With
            Try
                cmd.ExecuteNonQuery()
                ' The adjustment runs only after the receipt update has succeeded. The two
                ' commands are not joined, so if the adjustment throws, the receipt row keeps its
                ' new values.
                UpdateAndAdjustPavtiAmount()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                ' Rethrowing lets btnBadalSave_Click skip its success message and the grid reload.
                Throw
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' The success message is shown only when UpdatePavtiDetails completes without error.
    ''' </summary>
    Private Sub btnBadalSave_Click(sender As Object, e As EventArgs) Handles btnBadalSave.Click
        Me.Cursor = Cursors.WaitCursor
        ' Any exception from either update ends up here. The error text has already been shown by
        ' UpdatePavtiDetails, so only the cursor is restored.
        Try
            UpdatePavtiDetails()
        Catch
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End Try
        MsgBox("पावती मधील बदल सेव्ह करण्यात आले आहेत, धन्यवाद!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ई-ग्रामसेवक संगणक प्रणाली....")
        ' The history is reloaded, then the previous selection is restored from the indices in the
        ' two labels. lblRowIndex was just set by UpdateAndAdjustPavtiAmount to the row that
        ' received the adjustment, when such a dg1 row was found.
        LoadPaymentHistorySearch("All")
        ' Both selections are restored by position. They land on the same records only if the
        ' reload keeps the rows in the same order.
        dgPavti.Rows(lblPavtiRowIndex.Text).Selected = True
        dg1.Rows(lblRowIndex.Text).Selected = True
        dg1.FirstDisplayedScrollingRowIndex = lblRowIndex.Text
        dg1.Refresh()
        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Adds the signed amounts in the txtBal boxes to the holder's year-wise dues in
    ''' tblNamuna9YrWise. It then mirrors the same additions in the matching dg1 row, so the grid
    ''' shows the new dues without a reload. It is only called from UpdatePavtiDetails, after the
    ''' receipt row is saved.
    ''' </summary>
    Private Sub UpdateAndAdjustPavtiAmount()
        Me.Cursor = Cursors.WaitCursor
        Dim ptrRowIndex As Integer = lblPavtiRowIndex.Text
        Dim tmpVasuliDate As Date
        Dim tmpVasuliFYR As String
        Dim tmpN8DBID As Integer
        Dim tmpVasuliID As Integer
        ' Today's date, not the receipt date, is what gets stored in N9_ISLastUpdated.
        tmpVasuliDate = DateTime.Now.Date
        tmpVasuliFYR = dgPavti.Rows(ptrRowIndex).Cells(3).Value
        tmpN8DBID = dgPavti.Rows(ptrRowIndex).Cells(4).Value
        ' The dg1 row is found by the holder's Namuna 8 id in cell 32 of dgPavti, not by the
        ' receipt number in cell 1 as in UpdatePavtiDetails.
        tmpVasuliID = dgPavti.Rows(ptrRowIndex).Cells(32).Value


        Dim pendingGharkarAmount As Double = 0
        Dim pendingGharkarDandAmount As Double = 0
        Dim pendingGharkarChaluAmount As Double = 0

        Dim pendingDiwabattiAmount As Double = 0
        Dim pendingDiwabattiChaluAmount As Double = 0

        Dim pendingArogyAmount As Double = 0
        Dim pendingArogyChaluAmount As Double = 0

        Dim pendingSamanyPanikarAmount As Double = 0
        Dim pendingSamanyPanikarChaluAmount As Double = 0

        Dim pendingVisheshPanikarAmount As Double = 0
        Dim pendingVisheshPanikarChaluAmount As Double = 0

        Dim pendingSafaikar As Double = 0
        Dim pendingSafaikarchalu As Double = 0

        Dim pendingToiletkar As Double = 0
        Dim pendingToiletkarchalu As Double = 0
        Dim chaluDiscount As Double = 0
        ' These values are added, not assigned. For example, with N9_PENDINGGHAR at 500, a box
        ' holding 100 gives 600 and a box holding -100 gives 400; 0 leaves the column unchanged.
        ' The implicit conversion throws on empty or non-numeric text.
        pendingGharkarAmount = txtBalPendingGhar.Text
        pendingGharkarDandAmount = txtBalDand.Text
        pendingGharkarChaluAmount = txtBalChaluGhar.Text

        pendingDiwabattiAmount = txtBalPendingDiwa.Text
        pendingDiwabattiChaluAmount = txtBalChaluDiwa.Text

        pendingArogyAmount = txtBalPendingArogya.Text
        pendingArogyChaluAmount = txtBalChaluArogykar.Text

        pendingSamanyPanikarAmount = txtBalPendingSamanyPanikar.Text
        pendingSamanyPanikarChaluAmount = txtBalChaluSamanyPanikar.Text

        pendingVisheshPanikarAmount = txtBalPendingVisheshPanikar.Text
        pendingVisheshPanikarChaluAmount = txtBalChaluVisheshPanikar.Text

        pendingSafaikar = txtBalPendingSafaikar.Text
        pendingSafaikarchalu = txtBalChaluSafaikar.Text

        pendingToiletkar = txtBalPendingToiletKar.Text
        pendingToiletkarchalu = txtBalChaluToiletkar.Text

        chaluDiscount = txtBalChaluSut.Text
        Dim tmpQuery As String = ""


        ' Every row with this financial year and Namuna 8 id is adjusted. Each column is increased
        ' by its amount, and the discount goes into N9_Sut the same way.
        tmpQuery = "Update tblNamuna9YrWise set N9_PENDINGGHAR=N9_PENDINGGHAR+@tmpPendingGharkar," &
            "N9_DANDGHAR=N9_DANDGHAR+@tmpDandGhar," &
            "N9_CHALUGHAR=N9_CHALUGHAR+@tmpChaluGharkar," &
            "N9_PENDINGDIWA=N9_PENDINGDIWA+@tmpPendingDiwakar," &
            "N9_CHALUDIWA=N9_CHALUDIWA+@tmpChaluDiwakar," &
            "N9_PENDINGHELTH=N9_PENDINGHELTH+@tmpPendingArogyakar," &
            "N9_CHALUHELTH=N9_CHALUHELTH+@tmpChaluArogyakar," &
            "N9_PENDINGWater=N9_PENDINGWater+@tmpPendingSamanyPanikar," &
            "N9_CHALUWater=N9_CHALUWater+@tmpChaluSamanyPanikar," &
            "N9_PENDINGSafai=N9_PENDINGSafai+@tmpPendingSafaikar," &
            "N9_CHALUSafail=N9_CHALUSafail+@tmpChaluSafaikar," &
            "N9_PENDINGToilet=N9_PENDINGToilet+@tmpPendingToiletkar," &
            "N9_CHALUToilet=N9_CHALUToilet+@tmpChaluToiletkar," &
            "N9_PENDINGWaterVishesh=N9_PENDINGWaterVishesh+@tmpPendingVisheshPanikar," &
            "N9_CHALUWaterVishesh=N9_CHALUWaterVishesh+@tmpChaluVisheshPanikar," &
            "N9_ISLastUpdated=@tmpVasuliDate," &
            "N9_Sut=N9_Sut+@tmpChaluDiscount " &
            "where N9_FYR=@tmpVasuliFYR and N9_N8ID=@tmpN8DBID"
        If cnn.State = ConnectionState.Closed Then
            ConnectToDatabase()
        End If
        Using cmd As New OleDbCommand(tmpQuery, cnn)
            ' Positional binding again: this order must match the placeholders in tmpQuery, with
            ' the 17 SET values first and then the FYR and N8ID keys.
            With cmd.Parameters
                .AddWithValue("@tmpPendingGharkar", pendingGharkarAmount)
                .AddWithValue("@tmpDandGhar", pendingGharkarDandAmount)
                .AddWithValue("@tmpChaluGharkar", pendingGharkarChaluAmount)
                .AddWithValue("@tmpPendingDiwakar", pendingDiwabattiAmount)
                .AddWithValue("@tmpChaluDiwakar", pendingDiwabattiChaluAmount)
                .AddWithValue("@tmpPendingArogyakar", pendingArogyAmount)
                .AddWithValue("@tmpChaluArogyakar", pendingArogyChaluAmount)
                .AddWithValue("@tmpPendingSamanyPanikar", pendingSamanyPanikarAmount)
                .AddWithValue("@tmpChaluSamanyPanikar", pendingSamanyPanikarChaluAmount)
                .AddWithValue("@tmpPendingSafaikar", pendingSafaikar)
                .AddWithValue("@tmpChaluSafaikar", pendingSafaikarchalu)
                .AddWithValue("@tmpPendingToiletkar", pendingToiletkar)
                .AddWithValue("@tmpChaluToiletkar", pendingToiletkarchalu)
                .AddWithValue("@tmpPendingVisheshPanikar", pendingVisheshPanikarAmount)
                .AddWithValue("@tmpChaluVisheshPanikar", pendingVisheshPanikarChaluAmount)
                .AddWithValue("@tmpVasuliDate", tmpVasuliDate)
                .AddWithValue("@tmpChaluDiscount", chaluDiscount)
                .AddWithValue("@tmpVasuliFYR", tmpVasuliFYR)
                .AddWithValue("@tmpN8DBID", tmpN8DBID)

            End With

            ' The affected-row count is not checked, so a key that matches no row changes nothing
            ' and raises no error.
            cmd.ExecuteNonQuery()

        End Using
        ' The integer id is held as a string for the comparison below.
        Dim tmpVID As String = tmpVasuliID
        ' The dg1 row is found where cell 0, the Namuna 8 id, equals it, compared late-bound.
        Dim dg1RowIndex As Integer? = dg1.Rows.Cast(Of DataGridViewRow) _
           .FirstOrDefault(Function(row As DataGridViewRow)
                               ' With late binding, a numeric cell value is compared numerically
                               ' against the string, and an empty cell compares as an empty
                               ' string, which does not match.
                               Return row.Cells(0).Value = tmpVID
                           End Function)?.Index
        ' If no dg1 row matched, dg1RowIndex has no value and the grid is left as it is. The
        ' dues update above has already been executed by then.
        If Not dg1RowIndex.HasValue Then
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        ' The row index is kept in lblRowIndex so that btnBadalSave_Click can reselect and scroll
        ' to this row after the reload.
        lblRowIndex.Text = dg1RowIndex.Value
        ' Each tax group adds its amounts to its own cells and then recomputes that group's total.
        ' CDbl throws on an empty (DBNull) cell, and the database update above has already run by
        ' then.
        dg1.Rows(lblRowIndex.Text).Cells(9).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(9).Value) + pendingGharkarAmount
        dg1.Rows(lblRowIndex.Text).Cells(10).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(10).Value) + pendingGharkarDandAmount
        dg1.Rows(lblRowIndex.Text).Cells(11).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(11).Value) + pendingGharkarChaluAmount
        ' The house-tax total is rebuilt from the three updated cells. For example, 200, 20 and
        ' 100 with amounts 50, 0 and -100 become 250, 20 and 0, so cell 12 becomes 270.
        dg1.Rows(lblRowIndex.Text).Cells(12).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(9).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(10).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(11).Value)

        dg1.Rows(lblRowIndex.Text).Cells(13).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(13).Value) + pendingDiwabattiAmount
        dg1.Rows(lblRowIndex.Text).Cells(14).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(14).Value) + pendingDiwabattiChaluAmount
        ' Light tax and the groups below it have only pending and current parts, so each of their
        ' totals is the sum of two cells.
        dg1.Rows(lblRowIndex.Text).Cells(15).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(13).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(14).Value)

        dg1.Rows(lblRowIndex.Text).Cells(16).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(16).Value) + pendingArogyAmount
        dg1.Rows(lblRowIndex.Text).Cells(17).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(17).Value) + pendingArogyChaluAmount
        dg1.Rows(lblRowIndex.Text).Cells(18).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(16).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(17).Value)


        dg1.Rows(lblRowIndex.Text).Cells(19).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(19).Value) + pendingSamanyPanikarAmount
        dg1.Rows(lblRowIndex.Text).Cells(20).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(20).Value) + pendingSamanyPanikarChaluAmount
        dg1.Rows(lblRowIndex.Text).Cells(21).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(19).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(20).Value)


        dg1.Rows(lblRowIndex.Text).Cells(22).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(22).Value) + pendingVisheshPanikarAmount
        dg1.Rows(lblRowIndex.Text).Cells(23).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(23).Value) + pendingVisheshPanikarChaluAmount
        dg1.Rows(lblRowIndex.Text).Cells(24).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(22).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(23).Value)

        dg1.Rows(lblRowIndex.Text).Cells(25).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(25).Value) + pendingSafaikar
        dg1.Rows(lblRowIndex.Text).Cells(26).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(26).Value) + pendingSafaikarchalu
        dg1.Rows(lblRowIndex.Text).Cells(27).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(25).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(26).Value)

        dg1.Rows(lblRowIndex.Text).Cells(28).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(28).Value) + pendingToiletkar
        dg1.Rows(lblRowIndex.Text).Cells(29).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(29).Value) + pendingToiletkarchalu
        dg1.Rows(lblRowIndex.Text).Cells(30).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(28).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(29).Value)


        ' The discount accumulates in cell 33 just as N9_Sut does in the database.
        dg1.Rows(lblRowIndex.Text).Cells(33).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(33).Value) + chaluDiscount

        ' The grand total is the sum of the seven group totals plus cells 31 and 32, which this
        ' method reads but never changes. The discount in cell 33 is not part of the sum.
        dg1.Rows(lblRowIndex.Text).Cells(34).Value = CDbl(dg1.Rows(lblRowIndex.Text).Cells(12).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(15).Value) +
            CDbl(dg1.Rows(lblRowIndex.Text).Cells(18).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(21).Value) +
            CDbl(dg1.Rows(lblRowIndex.Text).Cells(24).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(27).Value) +
            CDbl(dg1.Rows(lblRowIndex.Text).Cells(30).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(31).Value) + CDbl(dg1.Rows(lblRowIndex.Text).Cells(32).Value)

        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Only when show-all is ticked and tmpDataLoadingAllNondiCompleted is True does a change in
    ''' the ColCB checkbox column get committed and the grid repainted at once. Changes in other
    ''' columns and in header rows are ignored.
    ''' </summary>
    Private Sub dg1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dg1.CellValueChanged
        If cbShowAllNondi.Checked = True Then
            If tmpDataLoadingAllNondiCompleted = True Then
                ' Setting ColCB values in code, as CheckAllRows does, also raises this event, so
                ' under the same conditions each row is committed and repainted in turn.
                If e.ColumnIndex = dg1.Columns("ColCB").Index AndAlso e.RowIndex >= 0 Then
                    dg1.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    dg1.Invalidate()
                    dg1.RefreshEdit()
                End If
            End If
        End If
    End Sub

    Private Sub cmbSal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSal.SelectedIndexChanged
        ' Choosing another year unticks show-all, which also turns off the commit logic in
        ' dg1_CellValueChanged.
        cbShowAllNondi.Checked = False
    End Sub
    Private Sub cbCheckAllRows_CheckedChanged(sender As Object, e As EventArgs) Handles cbCheckAllRows.CheckedChanged
        CheckAllRows(cbCheckAllRows.Checked)
    End Sub
    ''' <summary>
    ''' Sets the ColCB checkbox of every row in dg1 to the given state, whether or not the row is
    ''' visible.
    ''' </summary>
    Private Sub CheckAllRows(CBChecked As Boolean)
        For Each ptrRows As DataGridViewRow In dg1.Rows
            ptrRows.Cells("ColCB").Value = CBChecked
        Next
    End Sub
    Private Sub cbDand_CheckedChanged(sender As Object, e As EventArgs) Handles cbDand.CheckedChanged
        ' With no rows in dg1 there is nothing to apply the dand to, so AddDand is not called.
        If dg1.Rows.Count <= 0 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        AddDand(cbDand.Checked)
        Me.Cursor = Cursors.Arrow
    End Sub

End Class
