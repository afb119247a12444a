' Works out the Pavti figures on this form. Each keystroke in an amount box rebuilds the per-head
' totals, the sut share and the after-sut totals, then recomputes balances against the grid row
' whose index is held in lblPavtiRowIndex. All working state lives in the controls: numbers are
' read from TextBox text with CDbl and written back as text, so later lines depend on earlier
' assignments. The balance button takes the other branch and copies the entered amounts into the
' balance boxes without reading the grid. A separate routine sums one grid column into a total
' label.
Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    'Pavti calculation code
    Private Sub CalculatePavtiAmount()
        ' Sums column 26 over every row of dgPavti and shows the result in lblTotalPavtiAmount. An
        ' empty grid leaves the total at 0, and a cell value that CDbl cannot convert throws.
        Dim totalAmount As Double = 0
        For Each row As DataGridViewRow In dgPavti.Rows
            totalAmount += CDbl(row.Cells(26).Value)
        Next
        lblTotalPavtiAmount.Text = totalAmount
    End Sub

    ''' <summary>
    ''' The button always passes True, so its balances repeat the entered amounts rather than grid
    ''' value minus entry.
    ''' </summary>
    Private Sub btnCalculateBalance_Click(sender As Object, e As EventArgs) Handles btnCalculateBalance.Click

        CalculateBalanceValues(True)

    End Sub

    ''' <summary>
    ''' Fills the balance boxes. With False, each balance is the value in the selected grid row
    ''' minus the amount now in the matching box. With True, the box amounts are copied unchanged.
    ''' Both branches read the boxes with CDbl, so every box read must hold a number.
    ''' </summary>
    Private Sub CalculateBalanceValues(DeletePavtiMode As Boolean)

        'Pavti calculation code
        Dim pavtiRowIndex As Integer = CInt(lblPavtiRowIndex.Text)

        ' The row index is parsed before this branch, so lblPavtiRowIndex must hold an integer
        ' even in the True branch, which does not use it. In the False branch it must also be an
        ' existing row of dgPavti.
        If DeletePavtiMode = False Then
            With dgPavti
                ' For example, if cell 7 holds 500 and txtPendingGhar holds 200, txtBalPendingGhar
                ' shows 300. Columns 7 to 19 and 20 to 25 pair in order with the boxes they are
                ' subtracted from.
                txtBalPendingGhar.Text = CDbl(.Rows(pavtiRowIndex).Cells(7).Value) - CDbl(txtPendingGhar.Text)
                txtBalDand.Text = CDbl(.Rows(pavtiRowIndex).Cells(8).Value) - CDbl(txtDand.Text)
                txtBalChaluGhar.Text = CDbl(.Rows(pavtiRowIndex).Cells(9).Value) - CDbl(txtChaluGhar.Text)
                txtBalTotalGhar.Text = CDbl(.Rows(pavtiRowIndex).Cells(10).Value) - CDbl(txtTotalGhar.Text)
                txtBalPendingDiwa.Text = CDbl(.Rows(pavtiRowIndex).Cells(11).Value) - CDbl(txtPendingDiwa.Text)
                txtBalChaluDiwa.Text = CDbl(.Rows(pavtiRowIndex).Cells(12).Value) - CDbl(txtChaluDiwa.Text)
                txtBalTotalDiwakar.Text = CDbl(.Rows(pavtiRowIndex).Cells(13).Value) - CDbl(txtTotalDiwa.Text)
                txtBalPendingArogya.Text = CDbl(.Rows(pavtiRowIndex).Cells(14).Value) - CDbl(txtPendingArogya.Text)
                txtBalChaluArogykar.Text = CDbl(.Rows(pavtiRowIndex).Cells(15).Value) - CDbl(txtChaluArogya.Text)
                txtBalTotalArogykar.Text = CDbl(.Rows(pavtiRowIndex).Cells(16).Value) - CDbl(txtTotalArogya.Text)
                txtBalPendingSamanyPanikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(17).Value) - CDbl(txtPendingSamanyPanikar.Text)
                txtBalChaluSamanyPanikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(18).Value) - CDbl(txtChaluSamanyPanikar.Text)
                txtBalTotalSamanyPanikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(19).Value) - CDbl(txtTotalSamanyPanikar.Text)

                ' Vishesh Panikar reads columns 28 to 30, out of sequence with the heads around
                ' it, so a column number cannot be inferred from its place in this list.
                txtBalPendingVisheshPanikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(28).Value) - CDbl(txtPendingVisheshPanikar.Text)
                txtBalChaluVisheshPanikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(29).Value) - CDbl(txtChaluVisheshPanikar.Text)
                txtBalTotalVisheshPanikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(30).Value) - CDbl(txtTotalVisheshPanikar.Text)

                txtBalPendingSafaikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(20).Value) - CDbl(txtPendingSafaikar.Text)
                txtBalChaluSafaikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(21).Value) - CDbl(txtChaluSafaikar.Text)
                txtBalTotalSafaikar.Text = CDbl(.Rows(pavtiRowIndex).Cells(22).Value) - CDbl(txtTotalSafaikar.Text)
                txtBalPendingToiletKar.Text = CDbl(.Rows(pavtiRowIndex).Cells(23).Value) - CDbl(txtPendingToiletkar.Text)
                txtBalChaluToiletkar.Text = CDbl(.Rows(pavtiRowIndex).Cells(24).Value) - CDbl(txtChaluToiletkar.Text)
                txtBalTotalToiletKar.Text = CDbl(.Rows(pavtiRowIndex).Cells(25).Value) - CDbl(txtTotalToiletkar.Text)

                ' The pending sut balance is the entered pending sut alone, not a grid difference.
                ' The current and total sut balances both take column 35 minus txtChaluSut, so
                ' they always show the same value.
                txtBalPendingSut.Text = CDbl(txtPendingSut.Text)
                txtBalChaluSut.Text = CDbl(.Rows(pavtiRowIndex).Cells(35).Value) - CDbl(txtChaluSut.Text)
                txtBalTotalSut.Text = CDbl(.Rows(pavtiRowIndex).Cells(35).Value) - CDbl(txtChaluSut.Text)
            End With
        ElseIf DeletePavtiMode = True Then
            ' Copy branch: each balance equals the amount already in its box, with no grid lookup.
            txtBalPendingGhar.Text = CDbl(txtPendingGhar.Text)
            txtBalDand.Text = CDbl(txtDand.Text)
            txtBalChaluGhar.Text = CDbl(txtChaluGhar.Text)
            txtBalTotalGhar.Text = CDbl(txtTotalGhar.Text)
            txtBalPendingDiwa.Text = CDbl(txtPendingDiwa.Text)
            txtBalChaluDiwa.Text = CDbl(txtChaluDiwa.Text)
            txtBalTotalDiwakar.Text = CDbl(txtTotalDiwa.Text)
            txtBalPendingArogya.Text = CDbl(txtPendingArogya.Text)
            txtBalChaluArogykar.Text = CDbl(txtChaluArogya.Text)
            txtBalTotalArogykar.Text = CDbl(txtTotalArogya.Text)
            txtBalPendingSamanyPanikar.Text = CDbl(txtPendingSamanyPanikar.Text)
            txtBalChaluSamanyPanikar.Text = CDbl(txtChaluSamanyPanikar.Text)
            txtBalTotalSamanyPanikar.Text = CDbl(txtTotalSamanyPanikar.Text)
            txtBalPendingVisheshPanikar.Text = CDbl(txtPendingVisheshPanikar.Text)
            txtBalChaluVisheshPanikar.Text = CDbl(txtChaluVisheshPanikar.Text)
            txtBalTotalVisheshPanikar.Text = CDbl(txtTotalVisheshPanikar.Text)
            txtBalPendingSafaikar.Text = CDbl(txtPendingSafaikar.Text)
            txtBalChaluSafaikar.Text = CDbl(txtChaluSafaikar.Text)
            txtBalTotalSafaikar.Text = CDbl(txtTotalSafaikar.Text)
            txtBalPendingToiletKar.Text = CDbl(txtPendingToiletkar.Text)
            txtBalChaluToiletkar.Text = CDbl(txtChaluToiletkar.Text)
            txtBalTotalToiletKar.Text = CDbl(txtTotalToiletkar.Text)
            txtBalPendingSut.Text = CDbl(txtPendingSut.Text)
            txtBalChaluSut.Text = CDbl(txtChaluSut.Text)
            ' The total sut balance copies txtChaluSut, so it matches txtBalChaluSut here too.
            txtBalTotalSut.Text = CDbl(txtChaluSut.Text)
        End If

    End Sub

    ''' <summary>
    ''' Every amount box's KeyUp reruns the whole recalculation, so totals and balances follow the
    ''' latest keystroke.
    ''' </summary>
    Private Sub txtPendingGhar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPendingGhar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtDand_KeyUp(sender As Object, e As KeyEventArgs) Handles txtDand.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtChaluGhar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtChaluGhar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    ''' <summary>
    ''' Recomputes all derived boxes from the pending, current and Dand inputs, then refreshes the
    ''' balances against the grid row. Totals are read back from Text after being written, so each
    ''' one must be assigned before any line that reads it.
    ''' </summary>
    Private Sub CalculateAllTextBoxes()

        ' A box that IsNumeric rejects, including an empty one, is set to 0 so the CDbl calls
        ' below cannot throw. Clearing a box while typing therefore puts 0 into it.
        If Not IsNumeric(Me.txtPendingGhar.Text) Then
            Me.txtPendingGhar.Text = 0
        End If
        If Not IsNumeric(Me.txtDand.Text) Then
            Me.txtDand.Text = 0
        End If
        If Not IsNumeric(Me.txtChaluGhar.Text) Then
            Me.txtChaluGhar.Text = 0
        End If
        If Not IsNumeric(Me.txtPendingDiwa.Text) Then
            Me.txtPendingDiwa.Text = 0
        End If
        If Not IsNumeric(Me.txtChaluDiwa.Text) Then
            Me.txtChaluDiwa.Text = 0
        End If
        If Not IsNumeric(Me.txtPendingArogya.Text) Then
            Me.txtPendingArogya.Text = 0
        End If
        If Not IsNumeric(Me.txtChaluArogya.Text) Then
            Me.txtChaluArogya.Text = 0
        End If
        If Not IsNumeric(Me.txtPendingSamanyPanikar.Text) Then
            Me.txtPendingSamanyPanikar.Text = 0
        End If
        If Not IsNumeric(Me.txtChaluSamanyPanikar.Text) Then
            Me.txtChaluSamanyPanikar.Text = 0
        End If
        If Not IsNumeric(Me.txtPendingVisheshPanikar.Text) Then
            Me.txtPendingVisheshPanikar.Text = 0
        End If
        If Not IsNumeric(Me.txtChaluVisheshPanikar.Text) Then
            Me.txtChaluVisheshPanikar.Text = 0
        End If
        If Not IsNumeric(Me.txtPendingSafaikar.Text) Then
            Me.txtPendingSafaikar.Text = 0
        End If
        If Not IsNumeric(Me.txtChaluSafaikar.Text) Then
            Me.txtChaluSafaikar.Text = 0
        End If
        If Not IsNumeric(Me.txtPendingToiletkar.Text) Then
            Me.txtPendingToiletkar.Text = 0
        End If
        If Not IsNumeric(Me.txtChaluToiletkar.Text) Then
            Me.txtChaluToiletkar.Text = 0
        End If
        If Not IsNumeric(Me.txtPendingSut.Text) Then
            Me.txtPendingSut.Text = 0
        End If
        If Not IsNumeric(Me.txtChaluSut.Text) Then
            Me.txtChaluSut.Text = 0
        End If

        With Me
            ' The Ghar total adds Dand to pending and current. The other heads add only pending
            ' and current.
            .txtTotalGhar.Text = CDbl(.txtPendingGhar.Text) + CDbl(.txtChaluGhar.Text) + CDbl(.txtDand.Text)
            .txtTotalDiwa.Text = CDbl(.txtPendingDiwa.Text) + CDbl(.txtChaluDiwa.Text)
            .txtTotalArogya.Text = CDbl(.txtPendingArogya.Text) + CDbl(.txtChaluArogya.Text)
            .txtTotalSamanyPanikar.Text = CDbl(.txtPendingSamanyPanikar.Text) + CDbl(.txtChaluSamanyPanikar.Text)
            .txtTotalVisheshPanikar.Text = CDbl(.txtPendingVisheshPanikar.Text) + CDbl(.txtChaluVisheshPanikar.Text)
            .txtTotalSafaikar.Text = CDbl(.txtPendingSafaikar.Text) + CDbl(.txtChaluSafaikar.Text)
            .txtTotalToiletkar.Text = CDbl(.txtPendingToiletkar.Text) + CDbl(.txtChaluToiletkar.Text)
            ' The pending and current grand totals cover seven heads and leave out sut. Dand is
            ' counted once, through txtTotalDand, when the all-total is formed.
            .txtTotalThakit.Text = CDbl(.txtPendingGhar.Text) + CDbl(.txtPendingDiwa.Text) + CDbl(.txtPendingArogya.Text) + CDbl(.txtPendingSamanyPanikar.Text) + CDbl(.txtPendingVisheshPanikar.Text) + CDbl(.txtPendingSafaikar.Text) + CDbl(.txtPendingToiletkar.Text)
            .txtTotalChalu.Text = CDbl(.txtChaluGhar.Text) + CDbl(.txtChaluDiwa.Text) + CDbl(.txtChaluArogya.Text) + CDbl(.txtChaluSamanyPanikar.Text) + CDbl(.txtChaluVisheshPanikar.Text) + CDbl(.txtChaluSafaikar.Text) + CDbl(.txtChaluToiletkar.Text)
            .txtTotalDand.Text = CDbl(.txtDand.Text)
            .txtAllTotal.Text = CDbl(.txtTotalThakit.Text) + CDbl(.txtTotalChalu.Text) + CDbl(.txtTotalDand.Text)

            ' The sut share applies only to the current grand total.
            Dim sutPercentage As Double = 0.66

            ' Rounded to a whole number: a current total of 1000 gives 660, and 1234 gives 814.44,
            ' which becomes 814.
            .txtChaluSut.Text = Math.Round(CDbl(.txtTotalChalu.Text) * sutPercentage, 0)
            .txtTotalSut.Text = CDbl(.txtPendingSut.Text) + CDbl(.txtChaluSut.Text)
            ' Worked trace: pending 500, current 1000, Dand 0 and pending sut 40 give current sut
            ' 660 and total sut 700. The after-sut figures are then 460 pending, 340 current and
            ' 1500 − 700 = 800 overall.
            .txtTotalThakitAfterSut.Text = CDbl(.txtTotalThakit.Text) - CDbl(.txtPendingSut.Text)
            .txtTotalDandAfterSut.Text = .txtTotalDand.Text
            .txtTotalChaluAfterSut.Text = CDbl(.txtTotalChalu.Text) - CDbl(.txtChaluSut.Text)
            .txtAllTotalAfterSut.Text = CDbl(.txtAllTotal.Text) - CDbl(.txtTotalSut.Text)
        End With

        ' Runs the grid-difference branch, so every keystroke needs lblPavtiRowIndex to point at
        ' an existing dgPavti row. txtChaluSut has already been refreshed above for the sut
        ' balances.
        CalculateBalanceValues(False)

    End Sub

    Private Sub txtPendingDiwa_TextChanged(sender As Object, e As EventArgs) Handles txtPendingDiwa.TextChanged

    End Sub

    ''' <summary>
    ''' Same recalculation trigger as the other amount boxes.
    ''' </summary>
    Private Sub txtPendingDiwa_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPendingDiwa.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtPendingSafaikar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPendingSafaikar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtPendingSamanyPanikar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPendingSamanyPanikar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtPendingToiletkar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPendingToiletkar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtPendingVisheshPanikar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPendingVisheshPanikar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtPendingArogya_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPendingArogya.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtChaluDiwa_KeyUp(sender As Object, e As KeyEventArgs) Handles txtChaluDiwa.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtChaluSafaikar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtChaluSafaikar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtChaluSamanyPanikar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtChaluSamanyPanikar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtChaluToiletkar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtChaluToiletkar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    Private Sub txtChaluVisheshPanikar_KeyUp(sender As Object, e As KeyEventArgs) Handles txtChaluVisheshPanikar.KeyUp
        CalculateAllTextBoxes()
    End Sub

    ''' <summary>
    ''' Every KeyUp handler in this group calls CalculateAllTextBoxes. A box without such a handler
    ''' does not start a recalculation when its value is typed.
    ''' </summary>
    Private Sub txtChaluArogya_KeyUp(sender As Object, e As KeyEventArgs) Handles txtChaluArogya.KeyUp
        CalculateAllTextBoxes()
    End Sub
End Class
