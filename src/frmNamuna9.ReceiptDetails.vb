' Handles the receipt grid on this form. Clicking a receipt row copies its number, book, date and
' per-head amounts from fixed cell positions into the detail text boxes and derives the totals.
' Sorting re-finds that same receipt so its remembered row index stays correct. Delete confirms,
' flags the receipt as deleted through OLE DB, recalculates balances, refreshes the history and
' clears the panels. Print builds a query for the chosen receipt and year and opens the report
' form. lblPavtiRowIndex (Text and Tag) is the state shared between click, sort and delete, so a
' row must be clicked before delete can act.
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient

Imports ClosedXML
Imports ClosedXML.Excel

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cell positions are fixed: 1 number, 2 date, 7–25 and 28–30 the seven heads as pending,
    ''' current and total triples, 8 penalty, 31 book number, 35 the amount subtracted in the
    ''' "after" totals.
    ''' </summary>
    Private Sub dgPavti_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPavti.CellClick

        Dim i As Integer = e.RowIndex
        ' Clicking a column header gives RowIndex -1, which is ignored so the previous selection
        ' stays.
        If i < 0 Then Exit Sub
        ' Fields are blanked first so that a value that fails to load shows as empty rather than
        ' the previous receipt's value.
        txtPavtiNo1.Text = ""
        txtPavtiBookNo1.Text = ""
        dtPavtiDate1.Value = Date.Now.Date
        cmbPaymentMode.SelectedIndex = -1
        txtTrID.Text = ""

        ' DeleteVasuliPavti reads this index back to find the receipt's row. The key cells are
        ' kept in Tag so that dgPavti_Sorted can move the index to the same receipt after a sort.
        lblPavtiRowIndex.Text = e.RowIndex
        lblPavtiRowIndex.Tag = New Object() {dgPavti.Rows(i).Cells(1).Value, dgPavti.Rows(i).Cells(2).Value, dgPavti.Rows(i).Cells(3).Value, dgPavti.Rows(i).Cells(4).Value}

        With dgPavti
            Try
                ' Converting DBNull to String throws, so a missing receipt number or book number
                ' falls back to an empty box instead of aborting the fill.
                txtPavtiNo1.Text = .Rows(i).Cells(1).Value
            Catch ex As Exception
                txtPavtiNo1.Text = ""
            End Try
            Try
                txtPavtiBookNo1.Text = .Rows(i).Cells(31).Value
            Catch ex As Exception
                txtPavtiBookNo1.Text = ""
            End Try
            dtPavtiDate1.Value = .Rows(i).Cells(2).Value
            ' A loaded receipt always shows the first payment mode and "--" as its transaction ID,
            ' whatever the row holds.
            cmbPaymentMode.SelectedIndex = 0
            txtTrID.Text = "--"

            ' Each null cell becomes 0 so the CDbl sums below always have a number to parse.
            ' FormatNumber with 0 digits drops the fraction and adds group separators, e.g. 12345
            ' shows as "12,345", which CDbl reads back as 12345 under the same culture.
            If IsDBNull(.Rows(i).Cells(7).Value) = True Then
                txtPendingGhar.Text = 0
            Else
                txtPendingGhar.Text = FormatNumber(.Rows(i).Cells(7).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(8).Value) = True Then
                txtDand.Text = 0
                txtTotalDandAfterSut.Text = 0
            Else
                txtDand.Text = FormatNumber(.Rows(i).Cells(8).Value, 0)
                ' The penalty "after" total starts equal to the penalty itself; no subtraction is
                ' applied to it here.
                txtTotalDandAfterSut.Text = txtDand.Text
            End If
            If IsDBNull(.Rows(i).Cells(9).Value) = True Then
                txtChaluGhar.Text = 0
            Else
                txtChaluGhar.Text = FormatNumber(.Rows(i).Cells(9).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(10).Value) = True Then
                txtTotalGhar.Text = 0
            Else
                txtTotalGhar.Text = FormatNumber(.Rows(i).Cells(10).Value, 0)
            End If

            '||  --  second row  --  ||
            If IsDBNull(.Rows(i).Cells(11).Value) = True Then
                txtPendingDiwa.Text = 0
            Else
                txtPendingDiwa.Text = FormatNumber(.Rows(i).Cells(11).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(12).Value) = True Then
                txtChaluDiwa.Text = 0
            Else
                txtChaluDiwa.Text = FormatNumber(.Rows(i).Cells(12).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(13).Value) = True Then
                txtTotalDiwa.Text = 0
            Else
                txtTotalDiwa.Text = FormatNumber(.Rows(i).Cells(13).Value, 0)
            End If

            '||  --  third row  --  ||
            If IsDBNull(.Rows(i).Cells(14).Value) = True Then
                txtPendingArogya.Text = 0
            Else
                txtPendingArogya.Text = FormatNumber(.Rows(i).Cells(14).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(15).Value) = True Then
                txtChaluArogya.Text = 0
            Else
                txtChaluArogya.Text = FormatNumber(.Rows(i).Cells(15).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(16).Value) = True Then
                txtTotalArogya.Text = 0
            Else
                txtTotalArogya.Text = FormatNumber(.Rows(i).Cells(16).Value, 0)
            End If

            '||  --  fourth row  --  ||
            If IsDBNull(.Rows(i).Cells(17).Value) = True Then
                txtPendingSamanyPanikar.Text = 0
            Else
                txtPendingSamanyPanikar.Text = FormatNumber(.Rows(i).Cells(17).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(18).Value) = True Then
                txtChaluSamanyPanikar.Text = 0
            Else
                txtChaluSamanyPanikar.Text = FormatNumber(.Rows(i).Cells(18).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(19).Value) = True Then
                txtTotalSamanyPanikar.Text = 0
            Else
                txtTotalSamanyPanikar.Text = FormatNumber(.Rows(i).Cells(19).Value, 0)
            End If

            '||  --  fifth row  --  ||
            If IsDBNull(.Rows(i).Cells(28).Value) = True Then
                txtPendingVisheshPanikar.Text = 0
            Else
                txtPendingVisheshPanikar.Text = FormatNumber(.Rows(i).Cells(28).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(29).Value) = True Then
                txtChaluVisheshPanikar.Text = 0
            Else
                txtChaluVisheshPanikar.Text = FormatNumber(.Rows(i).Cells(29).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(30).Value) = True Then
                txtTotalVisheshPanikar.Text = 0
            Else
                txtTotalVisheshPanikar.Text = FormatNumber(.Rows(i).Cells(30).Value, 0)
            End If

            '||  --  sixth row  --  ||
            If IsDBNull(.Rows(i).Cells(20).Value) = True Then
                txtPendingSafaikar.Text = 0
            Else
                txtPendingSafaikar.Text = FormatNumber(.Rows(i).Cells(20).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(21).Value) = True Then
                txtChaluSafaikar.Text = 0
            Else
                txtChaluSafaikar.Text = FormatNumber(.Rows(i).Cells(21).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(22).Value) = True Then
                txtTotalSafaikar.Text = 0
            Else
                txtTotalSafaikar.Text = FormatNumber(.Rows(i).Cells(22).Value, 0)
            End If

            '||  --  seventh row  --  ||
            If IsDBNull(.Rows(i).Cells(23).Value) = True Then
                txtPendingToiletkar.Text = 0
            Else
                txtPendingToiletkar.Text = FormatNumber(.Rows(i).Cells(23).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(24).Value) = True Then
                txtChaluToiletkar.Text = 0
            Else
                txtChaluToiletkar.Text = FormatNumber(.Rows(i).Cells(24).Value, 0)
            End If
            If IsDBNull(.Rows(i).Cells(25).Value) = True Then
                txtTotalToiletkar.Text = 0
            Else
                txtTotalToiletkar.Text = FormatNumber(.Rows(i).Cells(25).Value, 0)
            End If


            ' Pending for this head is always 0 here; cell 35 fills both its current and total
            ' boxes, and only those two feed the "after" figures.
            txtPendingSut.Text = 0
            If IsDBNull(.Rows(i).Cells(35).Value) = True Then
                txtChaluSut.Text = 0
                txtTotalSut.Text = 0
            Else
                txtChaluSut.Text = FormatNumber(.Rows(i).Cells(35).Value, 0)
                txtTotalSut.Text = FormatNumber(.Rows(i).Cells(35).Value, 0)

            End If

            ' The penalty is not part of this sum and is shown separately in txtTotalDand.
            ' Example: pending 1,000 and 200 on two heads with the rest 0 gives 1200.
            txtTotalThakit.Text = CDbl(txtPendingGhar.Text) +
                                  CDbl(txtPendingDiwa.Text) +
                                  CDbl(txtPendingArogya.Text) +
                                  CDbl(txtPendingSafaikar.Text) +
                                  CDbl(txtPendingSamanyPanikar.Text) +
                                  CDbl(txtPendingVisheshPanikar.Text) +
                                  CDbl(txtPendingToiletkar.Text)


            txtTotalDand.Text = txtDand.Text


            txtTotalChalu.Text = CDbl(txtChaluGhar.Text) +
                                  CDbl(txtChaluDiwa.Text) +
                                  CDbl(txtChaluArogya.Text) +
                                  CDbl(txtChaluSafaikar.Text) +
                                  CDbl(txtChaluSamanyPanikar.Text) +
                                  CDbl(txtChaluVisheshPanikar.Text) +
                                  CDbl(txtChaluToiletkar.Text)


            txtAllTotal.Text = CDbl(txtTotalGhar.Text) +
                               CDbl(txtTotalDiwa.Text) +
                               CDbl(txtTotalArogya.Text) +
                               CDbl(txtTotalSafaikar.Text) +
                               CDbl(txtTotalSamanyPanikar.Text) +
                               CDbl(txtTotalVisheshPanikar.Text) +
                               CDbl(txtTotalToiletkar.Text)

            ' Pending carries over unchanged because pending for the subtracted head is fixed at
            ' 0.
            txtTotalThakitAfterSut.Text = txtTotalThakit.Text
            ' Example: current total 5,000 with 250 in cell 35 gives 4750; the grand total is
            ' reduced the same way using txtTotalSut.
            txtTotalChaluAfterSut.Text = CDbl(txtTotalChalu.Text) - CDbl(txtChaluSut.Text)
            txtAllTotalAfterSut.Text = CDbl(txtAllTotal.Text) - CDbl(txtTotalSut.Text)


        End With
    End Sub

    ''' <summary>
    ''' After a sort the stored row index may point at another receipt, so each row is compared with
    ''' the four key values saved in Tag on the last click. The first row matching all four moves
    ''' the index to it. With no earlier click Tag is Nothing and nothing changes. With no match the
    ''' old index is kept.
    ''' </summary>
    Private Sub dgPavti_Sorted(sender As Object, e As EventArgs) Handles dgPavti.Sorted
        Dim varKey As Object() = TryCast(lblPavtiRowIndex.Tag, Object())
        If varKey Is Nothing Then Exit Sub
        For Each varRow As DataGridViewRow In dgPavti.Rows
            If Object.Equals(varRow.Cells(1).Value, varKey(0)) AndAlso Object.Equals(varRow.Cells(2).Value, varKey(1)) AndAlso Object.Equals(varRow.Cells(3).Value, varKey(2)) AndAlso Object.Equals(varRow.Cells(4).Value, varKey(3)) Then
                lblPavtiRowIndex.Text = varRow.Index
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs only once a receipt is loaded and the user confirms. Then it flags the receipt deleted,
    ''' reloads the history, clears every box and reloads the search list with "All".
    ''' </summary>
    Private Sub BtnDeletePavti1_Click(sender As Object, e As EventArgs) Handles btnDeletePavti1.Click

        ' An empty receipt number means no row was clicked since the last clear, so
        ' lblPavtiRowIndex may not refer to a valid receipt.
        If txtPavtiNo1.Text = "" Or dgPavti.Rows.Count <= 0 Then Exit Sub

        Dim varDeleteMsg As MsgBoxResult
        varDeleteMsg = MsgBox("आपल्याला सदर पावती डिलीट करायची आहे का?, पावती डिलीट केल्यास परत मिळवता येणार नाही!", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "ई-ग्रामसेवक संगणक प्रणाली....")
        If varDeleteMsg = vbNo Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        DeleteVasuliPavti()
        MsgBox("पावती डिलीट करण्यात आलेली आहे!, धन्यवाद", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
        ' The history is refreshed by calling its button handler directly, reusing the same sender
        ' and arguments.
        btnPaymentHistory_Click(sender, e)

        dtPavtiDate1.Value = Date.Now.Date
        txtPavtiBookNo1.Text = ""
        txtPavtiNo1.Text = ""
        txtTrID.Text = ""
        txtPendingGhar.Text = ""
        txtChaluGhar.Text = ""
        txtDand.Text = ""
        txtTotalGhar.Text = ""
        txtPendingDiwa.Text = ""
        txtChaluDiwa.Text = ""
        txtTotalDiwa.Text = ""
        txtPendingArogya.Text = ""
        txtChaluArogya.Text = ""
        txtTotalArogya.Text = ""
        txtPendingSamanyPanikar.Text = ""
        txtChaluSamanyPanikar.Text = ""
        txtTotalSamanyPanikar.Text = ""
        txtPendingVisheshPanikar.Text = ""
        txtChaluVisheshPanikar.Text = ""
        txtTotalVisheshPanikar.Text = ""
        txtPendingSafaikar.Text = ""
        txtChaluSafaikar.Text = ""
        txtTotalSafaikar.Text = ""
        txtPendingToiletkar.Text = ""
        txtChaluToiletkar.Text = ""
        txtTotalToiletkar.Text = ""
        txtTotalThakit.Text = ""
        txtTotalChalu.Text = ""
        txtTotalDand.Text = ""
        txtAllTotal.Text = ""

        ' Textboxes in pnlPavti are emptied, while those in pnlBalanceAmt are reset to "0" so
        ' later numeric reads of them still parse.
        Dim oCtrl As Control
        Dim oTextbox As TextBox
        For Each oCtrl In pnlPavti.Controls
            If TypeOf oCtrl Is TextBox Then
                oTextbox = oCtrl
                oTextbox.Text = String.Empty
            End If
        Next

        For Each oCtrl2 As Control In pnlBalanceAmt.Controls
            If TypeOf oCtrl2 Is TextBox Then
                Dim oTextbox2 As TextBox = oCtrl2
                oTextbox2.Text = 0
            End If
        Next

        dtPavtiDate1.Value = Date.Now.Date
        cmbPaymentMode.SelectedIndex = -1
        ' Reloading with "All" resets the payment history search after the delete.
        LoadPaymentHistorySearch("All")
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' The receipt is flagged rather than removed. The row is located through lblPavtiRowIndex,
    ''' which the cell click sets and the sort handler keeps current. Its number, date, year and
    ''' database ID from cells 1–4 must all match for the update to hit a record.
    ''' </summary>
    Private Sub DeleteVasuliPavti()

        Dim varSql As String = ""

        Dim varI As Integer = lblPavtiRowIndex.Text
        Dim VarTmpVasuliID As Integer = dgPavti.Rows(varI).Cells(1).Value
        Dim VarTmpVasuliDate As Date = dgPavti.Rows(varI).Cells(2).Value
        Dim VarTmpVasuliFYR As String = dgPavti.Rows(varI).Cells(3).Value
        Dim VarTmpN8DBID As Integer = dgPavti.Rows(varI).Cells(4).Value
        Dim VarTmpIsDeleted As Boolean = True

        ' OleDbCommand binds parameters by position, not by name, so the AddWithValue calls below
        ' must stay in the same order as the placeholders in this statement.
        varSql = "Update tblVasuliReceipt Set Vasuli_IsDeleted=@tmpIsDeleted where Vasuli_ID=@tmpVasuliID and Vasuli_Date=@tmpVasuliDate AND Vasuli_FYR=@tmpVasuliFYR and Vasuli_N8DBID=@tmpN8DBID"

        ' The shared connection is opened only when closed, so an already open connection is
        ' reused.
        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()


        Using VarCmd1 As OleDbCommand = New OleDbCommand(varSql, cnn)

            VarCmd1.Parameters.AddWithValue("@tmpIsDeleted", VarTmpIsDeleted)
            VarCmd1.Parameters.AddWithValue("@tmpVasuliID", VarTmpVasuliID)
            VarCmd1.Parameters.AddWithValue("@tmpVasuliDate", VarTmpVasuliDate)
            VarCmd1.Parameters.AddWithValue("@tmpVasuliFYR", VarTmpVasuliFYR)
            VarCmd1.Parameters.AddWithValue("@tmpN8DBID", VarTmpN8DBID)
            VarCmd1.ExecuteNonQuery()

        End Using

        ' Both steps run after the flag is written, so they work from data that already treats
        ' this receipt as deleted.
        CalculateBalanceValues(True)
        UpdateAndAdjustPavtiAmount()

    End Sub

    ''' <summary>
    ''' Needs a book number, which the cell click fills from cell 31; otherwise nothing happens.
    ''' </summary>
    Private Sub btnPrintPavti1_Click(sender As Object, e As EventArgs) Handles btnPrintPavti1.Click

        If txtPavtiBookNo1.Text.Trim = "" Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' frmReport is shown inside the MDI parent, filling it with no border or control box.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None

        ' VarVillage takes the selected village before the report is opened.
        VarVillage = cmbVillage.Text

        Dim varSql As String = ""
        ' Joins the applicant to the receipt through Vasuli_N8DBID and filters by receipt number
        ' and the year in cmbSal. Val turns a non-numeric receipt number into 0, and doubling
        ' single quotes keeps a quote in the year from ending the SQL string literal.
        varSql = "Select tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_Name,tblApplicationNew.App_BhogwatdarName,tblVasuliReceipt.Vasuli_ID,tblApplicationNew.App_Village,tblVasuliReceipt.Vasuli_Date,tblVasuliReceipt.Vasuli_FYR,tblVasuliReceipt.Vasuli_ThakitGhar,tblVasuliReceipt.Vasuli_DandGhar,tblVasuliReceipt.Vasuli_ChaluGhar,tblVasuliReceipt.Vasuli_EkunGhar,tblVasuliReceipt.Vasuli_ThakitDiwa,tblVasuliReceipt.Vasuli_ChaluDiwa,tblVasuliReceipt.Vasuli_EkunDiwa,tblVasuliReceipt.Vasuli_ThakitArogy, tblVasuliReceipt.Vasuli_ChaluArogy,tblVasuliReceipt.Vasuli_EkunArogy,tblVasuliReceipt.Vasuli_ThakitPani,tblVasuliReceipt.Vasuli_ChaluPani,tblVasuliReceipt.Vasuli_EkunPani,tblVasuliReceipt.Vasuli_ThakitPaniVishesh,tblVasuliReceipt.Vasuli_ChaluPaniVishesh,tblVasuliReceipt.Vasuli_EkunPaniVishesh,tblVasuliReceipt.Vasuli_ThakitSafai,tblVasuliReceipt.Vasuli_ChaluSafai,tblVasuliReceipt.Vasuli_EkunSafai,tblVasuliReceipt.Vasuli_ThakitToilet,tblVasuliReceipt.Vasuli_ChaluToilet,tblVasuliReceipt.Vasuli_EkunToilet,tblVasuliReceipt.Vasuli_AllTotal,tblVasuliReceipt.Vasuli_PavtiBookNumber, tblVasuliReceipt.Vasuli_Discount from tblApplicationNew inner join tblVasuliReceipt on tblApplicationNew.ID=tblVasuliReceipt.Vasuli_N8DBID  where tblVasuliReceipt.Vasuli_ID=" & Val(txtPavtiNo1.Text) & " and tblVasuliReceipt.Vasuli_FYR='" & cmbSal.Text.Replace("'", "''") & "'"

        ' The query text is placed in lblSql and ReportMode is set before the viewer is shown.
        lblSql.Text = varSql

        Me.Cursor = Cursors.Arrow
        ReportMode = "Namuna10Receipt2020"

        ' The viewer opens at 75 percent zoom with its print and export buttons hidden.
        frmReport.CrystalReportViewer1.Zoom(75)
        frmReport.CrystalReportViewer1.ShowPrintButton = False
        frmReport.CrystalReportViewer1.ShowExportButton = False
        frmReport.Show()

    End Sub

End Class
