' Handles the grid of per-property tax rows in dg1: saving the grid back to tblApplicationNew,
' applying fee and penalty rates from TblRate to grid columns, and opening report views. The fee,
' penalty and Sut routines share one pattern. They change columns in every grid row, recompute
' column 34 as the sum of columns 12, 15, 18, 21, 24, 27, 30, 31 and 32 minus column 33, then push
' the same value to tblNamuna9YrWise for the village in cmbVillage and the year in cmbSal, using
' the shared cnn connection. The report buttons run no query here. They store ReportMode,
' VarVillage and a SELECT text in lblSql or lblSql1, then show frmReport docked inside MDI.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Data.Common
Imports System
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Drawing2D
Imports ClosedXML.Excel
Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends one UPDATE per grid row, matched on serial number and name, so a row with no matching
    ''' record changes nothing. The updates are not wrapped in a transaction, so if one row fails,
    ''' rows updated before it keep their new values.
    ''' </summary>
    Private Sub BTNUPDATE_Click(sender As System.Object, e As System.EventArgs) Handles BTNUPDATE.Click
        ' With an empty grid nothing is saved, and the cursor and connection are never touched.
        If dg1.Rows.Count <= 0 Then
            Exit Sub
        End If
        Dim cmd As OleDbCommand
        Cursor = Cursors.WaitCursor
        Dim dt1 As Double

        Dim SQL = ""
        Dim f_PendingGhar = ""
        Dim f_TotalGhar = ""
        Dim f_PendingDiwaBatti = ""
        Dim f_TotalDiwaBatti = ""
        Dim f_PendingHealthTax = ""
        Dim f_TotalHealthTax = ""
        Dim f_PendingPani = ""
        Dim f_TotalPani = ""
        Dim f_TotalGrossTax = ""
        Dim f_NoticeFee = ""
        Dim f_WarrantFee = ""
        Dim f_TotalPaniWoPanipatti = ""
        Dim f_Dand = ""
        Dim f_SrNo As String = ""
        Dim f_Name As String = ""
        Dim f_SafaiKarPending As String = ""
        Dim f_SafaiKarEkun As String = ""
        ' The connection is opened once for the whole loop and closed only after the last row.
        ConnectToDatabase()
        For Each row As DataGridViewRow In dg1.Rows
            ' Only these eight columns have DBNull replaced by 0 before the empty-string checks
            ' and the later arithmetic. Columns 7, 10, 13, 16, 20 and 21 are read as they are.
            If IsDBNull(row.Cells(3).Value) Then
                row.Cells(3).Value = 0
            End If
            If IsDBNull(row.Cells(4).Value) Then
                row.Cells(4).Value = 0
            End If

            If IsDBNull(row.Cells(6).Value) Then
                row.Cells(6).Value = 0
            End If

            If IsDBNull(row.Cells(9).Value) Then
                row.Cells(9).Value = 0
            End If
            If IsDBNull(row.Cells(12).Value) Then
                row.Cells(12).Value = 0
            End If
            If IsDBNull(row.Cells(15).Value) Then
                row.Cells(15).Value = 0
            End If
            If IsDBNull(row.Cells(18).Value) Then
                row.Cells(18).Value = 0
            End If
            If IsDBNull(row.Cells(19).Value) Then
                row.Cells(19).Value = 0
            End If

            ' This second pass turns empty text into 0. No cell checked here can still be DBNull
            ' after the pass above.
            If row.Cells(3).Value = "" Then
                row.Cells(3).Value = 0
            End If
            If row.Cells(4).Value.ToString = "" Then
                row.Cells(4).Value = 0
            End If
            If row.Cells(6).Value = "" Then
                row.Cells(6).Value = 0
            End If
            If row.Cells(9).Value = "" Then
                row.Cells(9).Value = 0
            End If
            If row.Cells(12).Value = "" Then
                row.Cells(12).Value = 0
            End If
            If row.Cells(15).Value = "" Then
                row.Cells(15).Value = 0
            End If

            If row.Cells(18).Value.ToString = "" Then
                row.Cells(18).Value = 0
            End If
            If row.Cells(19).Value = "" Then
                row.Cells(19).Value = 0
            End If

            ' Values are taken by column position, so the grid's column order must match this
            ' mapping, for example column 3 for pending Ghar and column 4 for Dand.
            f_PendingGhar = row.Cells(3).Value
            f_TotalGhar = row.Cells(6).Value
            f_Dand = row.Cells(4).Value
            f_PendingDiwaBatti = row.Cells(7).Value
            f_TotalDiwaBatti = row.Cells(9).Value
            f_PendingHealthTax = row.Cells(10).Value
            f_TotalHealthTax = row.Cells(12).Value
            f_PendingPani = row.Cells(13).Value
            f_TotalPani = row.Cells(15).Value
            f_SafaiKarPending = row.Cells(16).Value
            f_SafaiKarEkun = row.Cells(18).Value
            f_NoticeFee = row.Cells(19).Value
            f_WarrantFee = row.Cells(20).Value
            f_TotalGrossTax = row.Cells(21).Value
            ' Tax without water is the gross total (column 21) minus the total water tax (column
            ' 15). For example, 1500 - 300 gives 1200.
            dt1 = row.Cells(21).Value - row.Cells(15).Value
            f_TotalPaniWoPanipatti = dt1
            f_SrNo = row.Cells(0).Value
            f_Name = row.Cells(2).Value
            ' OLE DB binds ? placeholders by position, not by name. The AddWithValue calls below
            ' must stay in exactly this column order, ending with serial number and then name.
            SQL = "Update tblApplicationNew set App_PendingGharpatti=?,App_TotalGharpatti=?,App_PendingDiwabatti=?,App_TotalDiwabatti=?,App_PendingHelthTax=?,App_TotalHelthTax=?,App_PendingPanipatti=?,App_TotalPanipatti=?,App_TotalGrossTax=?,App_NoticeFees=?,App_WarrantFees=?,App_TaxTotalWoPani=?, App_Dand=?,App_SafaiKarPending=?,App_SafaiKarEkun=? where App_SrNo=? and App_Name=?"

            cmd = New OleDbCommand(SQL, cnn)
            cmd.Parameters.AddWithValue("@PendingGhar", f_PendingGhar)
            cmd.Parameters.AddWithValue("@TotalGhar", f_TotalGhar)
            cmd.Parameters.AddWithValue("@PendingDiwaBatti", f_PendingDiwaBatti)
            cmd.Parameters.AddWithValue("@TotalDiwaBatti", f_TotalDiwaBatti)
            cmd.Parameters.AddWithValue("@PendingHealthTax", f_PendingHealthTax)
            cmd.Parameters.AddWithValue("@TotalHealthTax", f_TotalHealthTax)
            cmd.Parameters.AddWithValue("@PendingPani", f_PendingPani)
            cmd.Parameters.AddWithValue("@TotalPani", f_TotalPani)
            cmd.Parameters.AddWithValue("@TotalGrossTax", f_TotalGrossTax)
            cmd.Parameters.AddWithValue("@NoticeFee", f_NoticeFee)
            cmd.Parameters.AddWithValue("@WarrantFee", f_WarrantFee)
            cmd.Parameters.AddWithValue("@TotalPaniWoPanipatti", f_TotalPaniWoPanipatti)
            cmd.Parameters.AddWithValue("@Dand", f_Dand)
            ' These three values are converted with CDbl, so non-numeric text in columns 16, 18 or
            ' 0 throws here before the row's UPDATE runs.
            cmd.Parameters.AddWithValue("@SafaiKarPending", CDbl(f_SafaiKarPending))
            cmd.Parameters.AddWithValue("@SafaiKarEkun", CDbl(f_SafaiKarEkun))
            cmd.Parameters.AddWithValue("@SrNo", CDbl(f_SrNo))
            ' The name is added last because it fills the final placeholder in the WHERE clause.
            cmd.Parameters.Add(New OleDbParameter("@tmpName", f_Name))
            cmd.ExecuteNonQuery()

        Next
        DisconnectDatabase()
        Cursor = Cursors.Arrow
        ' The confirmation appears only if every row's UPDATE ran without throwing.
        MsgBox("माहिती सेव्ह करण्यात आली आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub

    Private Sub BTNEXIT_Click(sender As System.Object, e As System.EventArgs) Handles BTNEXIT.Click
        Me.Close()
    End Sub

    Private Sub PrintNamunaNine()

    End Sub


    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        VarVillage = cmbVillage.Text
        If cbSortByName.Checked Then
            lblSql.Text = "Select App_PropertyNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_Dand,App_BhogwatdarName,App_srNo,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun from tblApplicationNew where App_Village=@Varvillage  order by App_Name asc"
        Else
            ' This variant selects App_Dand three times. From App_Dand onward its column positions
            ' therefore differ from the name-sorted variant above.
            lblSql.Text = "Select App_PropertyNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_Dand,App_Dand,App_Dand,App_BhogwatdarName,App_srNo,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun from tblApplicationNew where App_Village=@Varvillage  order by App_SrNo asc ,App_PropertyNo ASC"
        End If

        ReportMode = "Namuna9"
        ' Only this report button sets the zoom and hides the print and export buttons before
        ' showing the viewer.
        frmReport.CrystalReportViewer1.Zoom(75)
        frmReport.CrystalReportViewer1.ShowPrintButton = False
        frmReport.CrystalReportViewer1.ShowExportButton = False
        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Builds the query for the 9k report. It covers either every property of the village not
    ''' marked App_NoTax, or only the property of the row whose index is held in lblRowIndex.
    ''' </summary>
    Private Sub btnPrint9k_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint9k.Click
        ReportMode = "Namuna9k"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ' lblRowIndex must hold a valid row index, because it is read even when cbSelAll is
        ' checked. Empty text or an index outside the grid throws here.
        Dim MalakId As String = (dg1.Rows(lblRowIndex.Text).Cells(0).Value)
        VarVillage = cmbVillage.Text
        If cbSelAll.Checked Then
            lblSql1.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo,App_NoticeFees,App_WarrantFees,App_Dand,App_BhogwatdarName,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun from tblApplicationNEw where App_Village=@VarVillage and App_NoTax=False order by app_srno asc"
        Else
            ' The serial number is put into the SQL as invariant-culture number text, so 12.5
            ' stays "12.5" whatever the machine's decimal separator. CDbl rejects non-numeric text
            ' before any SQL is built.
            lblSql1.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo,App_NoticeFees,App_WarrantFees,App_Dand,App_BhogwatdarName,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun from tblApplicationNEw where App_Village=@VarVillage and App_SrNo=" & CDbl(MalakId).ToString(System.Globalization.CultureInfo.InvariantCulture) & " order by app_srno asc"
        End If

        frmReport.Show()
    End Sub
    ''' <summary>
    ''' Reads both fee rates from TblRate row id=1. It then writes the warrant fee to column 31 when
    ''' WarantFees is True, or the notice fee to column 32 otherwise. Unlike the 2023 routines, it
    ''' neither recomputes column 34 nor writes to the database.
    ''' </summary>
    Private Sub AddWarantFees(WarantFees As Boolean, YesOrNo As Boolean)

        Dim dbValueNoticeFess As Double = CheckFieldData("TblRate", "Rate_NoticeFees", " Where id=1")
        Dim dbValueWarranrtFess As Double = CheckFieldData("TblRate", "Rate_WarrantFees", " Where id=1")
        ' The If branch is empty, so True keeps the rates from TblRate and False sets both to 0.
        If YesOrNo = True Then

        Else
            dbValueWarranrtFess = 0
            dbValueNoticeFess = 0
        End If

        For Each row As DataGridViewRow In dg1.Rows
            If WarantFees = True Then
                row.Cells(31).Value = dbValueWarranrtFess
            ElseIf WarantFees = False Then
                row.Cells(32).Value = dbValueNoticeFess
            Else
                row.Cells(31).Value = 0
                row.Cells(32).Value = 0
            End If
        Next


    End Sub

    ''' <summary>
    ''' Puts the warrant fee from TblRate (or 0 when unchecked) in column 31 of every row,
    ''' recomputes column 34, and saves the same fee for every record of the selected village and
    ''' year in tblNamuna9YrWise.
    ''' </summary>
    Private Sub AddWarantFees2023(cbValue As Boolean)
        Dim dbValueWarranrtFess As Double = CheckFieldData("TblRate", "Rate_WarrantFees", " Where id=1")
        If cbValue = True Then

        Else
            dbValueWarranrtFess = 0
        End If

        For Each row As DataGridViewRow In dg1.Rows
            Dim d1 As Double = 0
            row.Cells(31).Value = dbValueWarranrtFess

            ' Worked example: if columns 12 to 30 add up to 1000, the warrant fee is 50 and the
            ' notice fee is 20, then d1 is 1070. With 100 in column 33, column 34 becomes 970.
            d1 = row.Cells(12).Value + row.Cells(15).Value + row.Cells(18).Value + row.Cells(21).Value + row.Cells(24).Value + row.Cells(27).Value + row.Cells(30).Value + row.Cells(31).Value + row.Cells(32).Value
            Dim d2 As Double = d1 - row.Cells(33).Value
            row.Cells(34).Value = d2
        Next

        Dim SQL As String = ""
        VarVillage = cmbVillage.Text
        ' The connection is opened only if it is closed, and it is left open afterwards for the
        ' next caller.
        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()

        SQL = "Update tblNamuna9YrWise set N9_WarantFee=? where N9_VILLAGENAME=? and N9_FYR=?"

        ' The parameters are added in placeholder order: fee, then village, then year.
        Using cmd As New OleDbCommand(SQL, cnn)
            cmd.Parameters.AddWithValue("@N9_WarantFee", dbValueWarranrtFess)
            cmd.Parameters.AddWithValue("@N9_VILLAGENAME", VarVillage)
            cmd.Parameters.AddWithValue("@N9_FYR", cmbSal.Text)
            cmd.ExecuteNonQuery()
        End Using

    End Sub
    ''' <summary>
    ''' Mirrors the warrant routine, but for the notice fee in column 32 and N9_NoticeFee. Every
    ''' row's column 34 is recomputed with the same formula.
    ''' </summary>
    Private Sub AddNoticeFees2023(cbValue As Boolean)
        Dim dbValueNoticeFess As Double = CheckFieldData("TblRate", "Rate_NoticeFees", " Where id=1")

        ' The If branch is empty, so True keeps the rate read from TblRate and False makes the fee
        ' 0.
        If cbValue = True Then

        Else
            dbValueNoticeFess = 0
        End If

        For Each row As DataGridViewRow In dg1.Rows
            Dim d1 As Double = 0
            row.Cells(32).Value = dbValueNoticeFess

            d1 = row.Cells(12).Value + row.Cells(15).Value + row.Cells(18).Value + row.Cells(21).Value + row.Cells(24).Value + row.Cells(27).Value + row.Cells(30).Value + row.Cells(31).Value + row.Cells(32).Value
            Dim d2 As Double = d1 - row.Cells(33).Value
            row.Cells(34).Value = d2
        Next

        Dim SQL As String = ""
        VarVillage = cmbVillage.Text
        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()

        SQL = "Update tblNamuna9YrWise set N9_NoticeFee=? where N9_VILLAGENAME=? and N9_FYR=?"

        Using cmd As New OleDbCommand(SQL, cnn)
            cmd.Parameters.AddWithValue("@N9_NoticeFee", dbValueNoticeFess)
            cmd.Parameters.AddWithValue("@N9_VILLAGENAME", VarVillage)
            cmd.Parameters.AddWithValue("@N9_FYR", cmbSal.Text)
            cmd.ExecuteNonQuery()
        End Using

    End Sub

    ''' <summary>
    ''' Applies the penalty percentage from Rate_Penalty (or 0 when unchecked) to each row's pending
    ''' amount in column 9. It rebuilds column 12 from columns 9, 10 and 11, recomputes column 34,
    ''' and then has the database recalculate N9_DANDGHAR from N9_PENDINGGHAR.
    ''' </summary>
    Private Sub AddDand(cbValue As Boolean)

        Dim dand As Double = CheckFieldData("TblRate", "Rate_Penalty", " Where id=1")
        If cbValue = True Then

        Else
            dand = 0
        End If
        Dim d1 As Double = 0
        Dim d2 As Double = 0
        For Each row As DataGridViewRow In dg1.Rows
            d2 = row.Cells(9).Value
            ' Worked example: a pending amount of 1250 at a rate of 2 gives a penalty of 25.
            ' Math.Round defaults to round-half-to-even, so 625 at 2 gives 12.5, which becomes 12.
            d1 = d2 * dand / 100
            row.Cells(10).Value = Math.Round(d1, 0)
            ' Column 12 must be rebuilt before the total below, because that total reads column 12
            ' as its first term.
            row.Cells(12).Value = (row.Cells(9).Value) + (row.Cells(10).Value) + (row.Cells(11).Value)

            Dim d3 As Double = 0
            d3 = row.Cells(12).Value + row.Cells(15).Value + row.Cells(18).Value + row.Cells(21).Value + row.Cells(24).Value + row.Cells(27).Value + row.Cells(30).Value + row.Cells(31).Value + row.Cells(32).Value

            Dim d4 As Double = row.Cells(33).Value
            Dim d5 As Double = d3 - d4

            row.Cells(34).Value = d5
        Next

        Dim SQL As String = ""
        ' A percentage of 2 becomes 0.02 here. The factor is written into the SQL text itself,
        ' which is why only village and year are passed as parameters.
        Dim dbValueDand As Double = dand / 100

        VarVillage = cmbVillage.Text
        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()

        ' The database computes each record's penalty from its own stored pending amount, with
        ' Format rounding to zero decimals. Grid values are not used in this UPDATE.
        SQL = "Update tblNamuna9YrWise set N9_DANDGHAR=format(N9_PENDINGGHAR*(" & dbValueDand & "),0) where N9_VILLAGENAME=? and N9_FYR=?"

        Using cmd As New OleDbCommand(SQL, cnn)
            cmd.Parameters.AddWithValue("@N9_VILLAGENAME", VarVillage)
            cmd.Parameters.AddWithValue("@N9_FYR", cmbSal.Text)
            cmd.ExecuteNonQuery()
        End Using


    End Sub


    ''' <summary>
    ''' Clears Sut by zeroing column 33 and column 35 in every row, so column 34 becomes the plain
    ''' sum of the charge columns. It also zeroes N9_Sut and N9_SchemeID for the selected village
    ''' and year.
    ''' </summary>
    Private Sub RemoveSut()
        Dim SQL As String = ""

        Dim row_diwabatti As Integer = 0

        For Each row As DataGridViewRow In dg1.Rows
            ' Column 33 is zeroed before the total is computed, so d2 is always 0 and d3 equals
            ' d1.
            row.Cells(33).Value = 0
            Dim d1 As Double = 0
            d1 = row.Cells(12).Value + row.Cells(15).Value + row.Cells(18).Value + row.Cells(21).Value + row.Cells(24).Value + row.Cells(27).Value + row.Cells(30).Value + row.Cells(31).Value + row.Cells(32).Value
            Dim d2 As Double = row.Cells(33).Value
            Dim d3 As Double = d1 - d2
            row.Cells(34).Value = d3

            row.Cells(35).Value = 0

        Next

        VarVillage = cmbVillage.Text
        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()

        SQL = "Update tblNamuna9YrWise set N9_Sut=0, N9_SchemeID=0 where N9_VILLAGENAME=? and N9_FYR=?"

        Using cmd As New OleDbCommand(SQL, cnn)
            cmd.Parameters.AddWithValue("@N9_VILLAGENAME", VarVillage)
            cmd.Parameters.AddWithValue("@N9_FYR", cmbSal.Text)
            cmd.ExecuteNonQuery()
        End Using

    End Sub

    ''' <summary>
    ''' Unlike the warrant handler, this handler has no empty-grid check. With no rows the loop does
    ''' nothing, but the database UPDATE still runs.
    ''' </summary>
    Private Sub cbNoticeFees_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbNoticeFees.CheckedChanged
        AddNoticeFees2023(cbNoticeFees.Checked)
    End Sub

    Private Sub cbWarantFees_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbWarantFees.CheckedChanged
        ' With an empty grid, neither the grid nor tblNamuna9YrWise is changed.
        If dg1.Rows.Count <= 0 Then
            Exit Sub
        End If
        AddWarantFees2023(cbWarantFees.Checked)
    End Sub

    ''' <summary>
    ''' Builds the query for the general register view, Namuna9Gen, sorted by name or serial number.
    ''' Zoom and viewer buttons are left as they are.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ReportMode = "Namuna9Gen"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        VarVillage = cmbVillage.Text
        If cbSortByName.Checked Then
            lblSql.Text = "Select App_PropertyNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_Dand,App_Dand,App_BhogwatdarName,App_SafaiKarPending,App_SafaiKarPending,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun from tblApplicationNew where App_Village=@Varvillage order by App_Name asc"
        Else
            lblSql.Text = "Select App_PropertyNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_Dand,App_Dand,App_BhogwatdarName,App_SafaiKarPending,App_SafaiKarPending,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun from tblApplicationNew where App_Village=@Varvillage  order by App_srNo asc"
        End If


        frmReport.Show()

    End Sub

    ''' <summary>
    ''' Builds the query for the water-tax report. It can add a filter on connection type, and it
    ''' can drop properties whose App_20_total1 is the text '0'.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ReportMode = "Namuna9W"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        VarVillage = cmbVillage.Text
        Dim remNilPani As Boolean
        remNilPani = cbRemoveNilPani.Checked
        Dim var As String = ""
        If cbWaterConnection.Checked = True Then

            ' Each single quote is doubled so the combo text stays inside one SQL string literal.
            ' For example, A'B becomes 'A''B'.
            var = " And App_WaterConnection='" & cmbWaterConnection.Text.Replace("'", "''") & "'"
        ElseIf cbWaterConnection.Checked = False Then
            var = ""
        End If
        If cbSortByName.Checked Then
            If remNilPani = False Then
                lblSql.Text = "Select App_PropertyNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_NoticeFees,App_WarrantFees,App_TotalGrossTax,App_BhogwatdarName from tblApplicationNew where App_Village=@Varvillage " & var & " order by App_Name asc"
            ElseIf remNilPani = True Then
                ' The nil-water filter compares App_20_total1 with the text '0', so a stored value
                ' such as 0.00 is not excluded.
                lblSql.Text = "Select App_PropertyNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_NoticeFees,App_WarrantFees,App_TotalGrossTax,App_BhogwatdarName from tblApplicationNew where App_Village=@Varvillage and (not App_20_total1='0') " & var & " order by App_Name asc"
            End If
        Else
            If remNilPani = False Then
                lblSql.Text = "Select App_PropertyNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_NoticeFees,App_WarrantFees,App_TotalGrossTax,App_BhogwatdarName from tblApplicationNew where App_Village=@Varvillage " & var & " order by App_SrNo asc"
            ElseIf remNilPani = True Then

                lblSql.Text = "Select App_PropertyNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_NoticeFees,App_WarrantFees,App_TotalGrossTax,App_BhogwatdarName from tblApplicationNew where App_Village=@Varvillage and (not App_20_total1='0') " & var & " order by App_SrNo asc"
            End If
        End If
        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Builds the query for the Namuna9p2 report. It lists every property of the village, ordered
    ''' by App_MalakID and then serial number.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        VarVillage = cmbVillage.Text
        lblSql.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees from tblApplicationNEw where App_Village=@VarVillage order by App_MalakID asc,App_SrNo asc"
        ReportMode = "Namuna9p2"
        frmReport.Show()
    End Sub
End Class
