' The form's partial class builds the Namuna 9 collection report query and opens the report
' viewer, toggles an all-entries view of the main grid, fills or refreshes dg1 rows from
' tblApplicationNew and builds a one-row gross-total grid. dg1 is the shared grid: column 0 holds
' the tblApplicationNew ID, which AddDataToNewRow and GetUpdateFromNamuna8 use to re-read each
' record into fixed cell positions. CalculateGrossTotalinDG then sums dg1 columns by the same
' indexes into dgNamuna9Total, so it needs dg1 to have at least 35 columns. The row loops run
' between ConnectToDatabase and DisconnectDatabase.
Imports System.Data.OleDb
Imports ClosedXML.Excel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Text

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs no query itself. It docks frmReport as a borderless MDI child, then leaves the village
    ''' in VarVillage, the SQL text in lblSql.Text and the mode in ReportMode before showing the
    ''' viewer with printing and exporting hidden.
    ''' </summary>
    Private Sub PrintVasuliPages(ByVal rptMode As String)

        frmReport.MdiParent = MDI

        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        ' Captured before the SQL is built, because the query's @tmpVillage placeholder is bound
        ' nowhere in this method.
        VarVillage = cmbVillage.Text

        ' The year from cmbSal.Text is placed straight into the text, while the village is left as
        ' the named placeholder @tmpVillage. Whatever runs lblSql.Text must supply that value.
        Dim SQL As String = ""
        ' ID is in the GROUP BY so two entries with the same name and numbers still sum
        ' separately. The inner join returns only properties with at least one receipt in the
        ' selected year that is not deleted.
        SQL = "SELECT " & _
                    "tblApplicationNew.App_SrNo," & _
                    "tblApplicationNew.App_PropertyNo," & _
                    "tblApplicationNew.App_Name," & _
                    "tblApplicationNew.App_7," & _
                    "sum(tblVasuliReceipt.Vasuli_ThakitGhar)," & _
                    "sum(tblVasuliReceipt.Vasuli_DandGhar)," & _
                    "sum(tblVasuliReceipt.Vasuli_ChaluGhar)," & _
                    "sum(tblVasuliReceipt.Vasuli_EkunGhar)," & _
                    "sum(tblVasuliReceipt.Vasuli_ThakitDiwa)," & _
                    "sum(tblVasuliReceipt.Vasuli_ChaluDiwa)," & _
                    "sum(tblVasuliReceipt.Vasuli_EkunDiwa)," & _
                    "sum(tblVasuliReceipt.Vasuli_ThakitArogy)," & _
                    "sum(tblVasuliReceipt.Vasuli_ChaluArogy)," & _
                    "sum(tblVasuliReceipt.Vasuli_EkunArogy)," & _
                    "sum(tblVasuliReceipt.Vasuli_ThakitPani)," & _
                    "sum(tblVasuliReceipt.Vasuli_ChaluPani)," & _
                    "sum(tblVasuliReceipt.Vasuli_EkunPani)," & _
                    "sum(tblVasuliReceipt.Vasuli_ThakitSafai)," & _
                    "sum(tblVasuliReceipt.Vasuli_ChaluSafai)," & _
                    "sum(tblVasuliReceipt.Vasuli_EkunSafai)," & _
                    "sum(tblVasuliReceipt.Vasuli_ThakitPaniVishesh)," & _
                    "sum(tblVasuliReceipt.Vasuli_ChaluPaniVishesh)," & _
                    "sum(tblVasuliReceipt.Vasuli_EkunPaniVishesh)" & _
                    " from tblApplicationNew inner join tblVasuliReceipt" & _
                    " on tblApplicationNew.ID=tblVasuliReceipt.Vasuli_N8DBID" & _
                    " where tblVasuliReceipt.Vasuli_FYR='" & cmbSal.Text & "' and tblVasuliReceipt.Vasuli_IsDeleted=False and tblApplicationNew.App_Village=@tmpVillage " & _
                    " group by tblApplicationNew.App_Name,tblApplicationNew.App_SrNo,tblApplicationNew.ID,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_7" & _
                    " order by tblApplicationNew.id asc"

        ' The label carries the query text to wherever the report reads it. It is set before
        ' frmReport.Show so it is in place when the viewer opens.
        lblSql.Text = SQL

        ReportMode = rptMode
        ' Zoom 75 is a percentage of the report's page size.
        frmReport.CrystalReportViewer1.Zoom(75)
        frmReport.CrystalReportViewer1.ShowPrintButton = False
        frmReport.CrystalReportViewer1.ShowExportButton = False
        frmReport.Show()

    End Sub

    Private Sub btnPrint9GenPG2Vasuli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9GenPG2Vasuli.Click
        ' The two buttons build the same SQL. Only the mode string passed on in ReportMode
        ' differs.
        PrintVasuliPages("Namuna9AllVasuliGen")
    End Sub

    Private Sub btnPrint9PaniPG2Vasuli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9PaniPG2Vasuli.Click
        PrintVasuliPages("Namuna9AllVasuliPani")
    End Sub

    Private Sub UpdateExistingEntriesToNamuna9()

    End Sub

    ''' <summary>
    ''' Switches dg1 between its normal contents and the all-entries list loaded with totals.
    ''' </summary>
    Private Sub cbShowAllNondi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowAllNondi.CheckedChanged
        ' The flag is cleared on every change, so it stays False when the method leaves early for
        ' a blank village or year.
        If tmpDataLoadingAllNondiCompleted = True Then
            tmpDataLoadingAllNondiCompleted = False
        End If

        ' Both a village and a year must be chosen. Otherwise the grid is left as it was.
        If cmbVillage.Text = "" Then Exit Sub
        If cmbSal.Text = "" Then Exit Sub

        If cbShowAllNondi.Checked = True Then

            ' The binding is dropped before the reload so the old rows don't stay shown.
            dg1.DataSource = Nothing
            LoadNamuna92023_WithSqlCalculationTotal(True)
            tmpDataLoadingAllNondiCompleted = True

            ' The checkbox is placed 10 px in from dg1's right edge and just under its top, using
            ' the checkbox's width at this moment.
            cbCheckAllRows.Left = dg1.Width - cbCheckAllRows.Width - 10
            cbCheckAllRows.Top = dg1.Top + cbCheckAllRows.Height + 8
            cbCheckAllRows.Visible = True
            cbCheckAllRows.Size = New System.Drawing.Size(250, 100)

        Else
            cbCheckAllRows.Visible = False
            dg1.DataSource = Nothing
            ' Columns.Remove by name throws ArgumentException when dg1 has no column named colCB,
            ' so this branch expects that column to be present.
            dg1.Columns.Remove("colCB")
            tmpDataLoadingAllNondiCompleted = False
        End If
    End Sub

    ''' <summary>
    ''' For each dg1 row, it reads the tblApplicationNew record whose ID is in cell 0 and overwrites
    ''' cells 0 to 25 with it. One connection serves the whole loop, and each reader is closed
    ''' before the next row's query.
    ''' </summary>
    Private Sub AddDataToNewRow()
        Dim sql As String = ""
        Dim cmddb As OleDbCommand
        Dim rsdb As OleDbDataReader
        Dim tmpIndex As Integer = 0
        ' Indexes 0 to 25 give 26 slots, one for each cell the inner loop writes.
        Dim FillArray(25) As Object
        Dim tmpRow As Integer = 0


        Call ConnectToDatabase()

        For Each dr As DataGridViewRow In dg1.Rows
            tmpIndex = 0
            ' An empty cell converts to 0, and a non-numeric one throws here.
            tmpIndex = dr.Cells(0).Value
            sql = "Select id,App_Village,App_WaterConnection,App_17_Total1,App_18_Total1,App_19_total1,App_20_total1,App_SafaiKarChalu,App_LatrinKarChalu,App_21_Total1 from tblApplicationNew where App_Village=@tmpVillage order by id asc"
            ' This is the query that runs: the one record with the row's ID.
            sql = "Select * from tblApplicationNew where id=" & tmpIndex & ""
            cmddb = New OleDbCommand(sql, cnn)
            rsdb = cmddb.ExecuteReader
            ' When no record matches, the row's cells are left unchanged.
            If rsdb.Read Then
                FillArray(0) = rsdb("ID")
                FillArray(1) = rsdb("App_srNo")
                FillArray(2) = rsdb("App_PropertyNo")
                FillArray(3) = rsdb("App_Name")
                ' Layout from here on: each charge fills two neighbouring cells with its current
                ' amount, followed by a 0 cell. For example, App_17_Total1 goes to 6 and 7 and 0
                ' goes to 8. Cells 4, 5 and 24 are zeroed, and App_21_Total1 lands in 25.
                FillArray(4) = 0
                FillArray(5) = 0
                FillArray(6) = rsdb("App_17_Total1")

                FillArray(7) = rsdb("App_17_Total1")
                FillArray(8) = 0
                FillArray(9) = rsdb("App_18_Total1")
                FillArray(10) = rsdb("App_18_Total1")
                FillArray(11) = 0

                FillArray(12) = rsdb("App_19_total1")
                FillArray(13) = rsdb("App_19_total1")
                FillArray(14) = 0

                FillArray(15) = rsdb("App_20_total1")
                FillArray(16) = rsdb("App_20_total1")
                FillArray(17) = 0

                FillArray(18) = rsdb("App_SafaiKarChalu")
                FillArray(19) = rsdb("App_SafaiKarChalu")
                FillArray(20) = 0

                FillArray(21) = rsdb("App_LatrinKarChalu")
                FillArray(22) = rsdb("App_LatrinKarChalu")
                FillArray(23) = 0

                FillArray(24) = 0

                FillArray(25) = rsdb("App_21_Total1")

                For tmpIndx As Integer = 0 To 25
                    dg1.Rows(dr.Index).Cells(tmpIndx).Value = FillArray(tmpIndx)
                Next

            End If
            ' Closed on each pass, whether or not a record was read, so the next ExecuteReader on
            ' the same connection can run.
            rsdb.Close()

        Next

        Call DisconnectDatabase()

    End Sub


    Private Sub pnlMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlMinimize.Click
        ' Despite its name, this handler enlarges the panel to 160 px, while the PictureBox5
        ' handler below collapses it to its 26 px strip.
        pnlVasuli.Height = 160
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        pnlVasuli.Height = 26
    End Sub

    ''' <summary>
    ''' Rebuilds dgNamuna9Total as one 35-column row laid out like dg1. It then walks every dg1 row,
    ''' summing columns 9 to 27 and 31 to 34 into the cells with the same indexes.
    ''' </summary>
    Private Sub CalculateGrossTotalinDG()

        dgNamuna9Total.Columns.Clear()

        ' Each cell starts out holding its own index (0 to 34). Cells that get no sum or label
        ' later keep these placeholders, and all of those columns are hidden.
        Dim tmpRow(34) As Object

        For tmpI As Integer = 0 To 34
            dgNamuna9Total.Columns.Add("col" & tmpI, "Col" & tmpI)
            tmpRow(tmpI) = tmpI
        Next

        dgNamuna9Total.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' Column names are added and looked up as "col" & n (Mono's DataGridView name lookup minds
        ' case).
        dgNamuna9Total.Columns("col0").Visible = False
        ' The hidden columns are 0–3, 5–8 and 28–30. The visible ones are 4, which holds the
        ' label, plus 9–27 and 31–34, and each of those receives a sum below.
        dgNamuna9Total.Columns("col1").Visible = False
        dgNamuna9Total.Columns("col2").Visible = False

        dgNamuna9Total.Columns("col3").Visible = False
        dgNamuna9Total.Columns("col5").Visible = False

        dgNamuna9Total.Columns("col6").Visible = False 'It is Hiden already in basic datagrid
        dgNamuna9Total.Columns("col7").Visible = False 'It is Hiden already in basic datagrid 
        dgNamuna9Total.Columns("col8").Visible = False
        dgNamuna9Total.Columns("col28").Visible = False
        dgNamuna9Total.Columns("col29").Visible = False
        dgNamuna9Total.Columns("col30").Visible = False

        ' The single row must exist before its cells are styled and filled. Rows(0) is used
        ' everywhere after this.
        dgNamuna9Total.Rows.Add(tmpRow)

        For tmpI As Integer = 0 To 34
            ' Widths are copied index by index so each total sits under its dg1 column. This
            ' throws ArgumentOutOfRangeException if dg1 has fewer than 35 columns.
            dgNamuna9Total.Columns(tmpI).Width = dg1.Columns(tmpI).Width
        Next
        dgNamuna9Total.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' The label cell is widened to the combined width of dg1 columns 2 to 4, so the text spans
        ' the area taken by the columns hidden to its left.
        dgNamuna9Total.Columns(4).Width = dg1.Columns(2).Width + dg1.Columns(3).Width + dg1.Columns(4).Width

        dgNamuna9Total.Rows(0).Cells(4).Value = "एकूण टोटल :"
        dgNamuna9Total.Columns(3).DefaultCellStyle.ForeColor = Color.DarkBlue
        dgNamuna9Total.Rows(0).Cells(3).Style.BackColor = Color.Yellow
        dgNamuna9Total.Rows(0).DefaultCellStyle.Font = New Font("Arial unicode ms", 10, FontStyle.Bold)
        dgNamuna9Total.Rows(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopCenter


        ' Cells from 5 on use a smaller 7-point font than the row default, which leaves room for
        ' large sums in narrow columns.
        For tmpI As Integer = 5 To 34

            dgNamuna9Total.Rows(0).Cells(tmpI).Style.BackColor = Color.White
            dgNamuna9Total.Rows(0).Cells(tmpI).Style.Font = New Font("Arial", 7, FontStyle.Bold)

        Next

        dgNamuna9Total.Rows(0).Height = 30

        dgNamuna9Total.Refresh()
        dgNamuna9Total.ClearSelection()


        Dim tot17 As Double = 0
        Dim tot18 As Double = 0
        Dim tot19 As Double = 0
        Dim tot20 As Double = 0
        Dim tot20_1 As Double = 0

        Dim variSum17 As Double = 0
        Dim variSum18 As Double = 0
        Dim variSum19 As Double = 0
        Dim variSum20 As Double = 0
        Dim variSum20_1 As Double = 0

        Dim no_21 As Double = 0
        Dim no_22 As Double = 0
        Dim no_23 As Double = 0

        Dim tot21 As Double = 0
        Dim tot22 As Double = 0
        Dim tot23 As Double = 0

        Dim variSum21 As Double = 0
        Dim variSum22 As Double = 0

        Dim variSum_Total As Double = 0
        Dim variSum_ThakitSafaiGharpati As Double = 0
        Dim variSum_ThakitSafaiPrayogicPani As Double = 0

        Dim variSum22_1 As Double = 0
        Dim variSum23 As Double = 0


        ' Each cell is added by late-bound Double + Object. An empty cell adds nothing, and
        ' numeric text converts. A DBNull or non-numeric value throws InvalidCastException, which
        ' is caught so that row adds 0 to that column. For example, 150, "50" and "abc" in column
        ' 9 give tot17 = 200.
        For Each dr As DataGridViewRow In dg1.Rows
            Try
                tot17 += dr.Cells(9).Value
            Catch ex As Exception
                tot17 += 0
            End Try
            Try
                tot18 += dr.Cells(10).Value
            Catch ex As Exception
                tot18 += 0
            End Try
            Try
                tot19 += dr.Cells(11).Value
            Catch ex As Exception
                tot19 += 0
            End Try
            Try
                tot20 += dr.Cells(12).Value
            Catch ex As Exception
                tot20 += 0
            End Try
            Try
                tot20_1 += dr.Cells(13).Value
            Catch ex As Exception
                tot20_1 += 0
            End Try
            Try 'Excluding Unknonw values like 17+ 
                variSum17 += dr.Cells(14).Value
            Catch ex As Exception
                variSum17 += 0
            End Try
            Try
                variSum18 += dr.Cells(15).Value
            Catch ex As Exception
                variSum18 += 0
            End Try
            Try
                variSum19 += dr.Cells(16).Value
            Catch ex As Exception
                variSum19 += 0
            End Try
            Try
                variSum20 += dr.Cells(17).Value
            Catch ex As Exception
                variSum20 += 0
            End Try

            Try
                variSum20_1 += dr.Cells(18).Value
            Catch ex As Exception
                variSum20_1 += 0
            End Try
            Try
                no_21 += dr.Cells(19).Value
            Catch ex As Exception
                no_21 += 0
            End Try
            Try
                no_22 += dr.Cells(20).Value
            Catch ex As Exception
                no_22 += 0
            End Try
            Try
                no_23 += dr.Cells(21).Value
            Catch ex As Exception
                no_23 += 0
            End Try
            Try
                tot21 += dr.Cells(22).Value
            Catch ex As Exception
                tot21 += 0
            End Try
            Try
                tot22 += dr.Cells(23).Value
            Catch ex As Exception
                tot22 += 0
            End Try
            Try
                tot23 += dr.Cells(24).Value
            Catch ex As Exception
                tot23 += 0
            End Try
            Try
                variSum21 += dr.Cells(25).Value
            Catch ex As Exception
                variSum21 += 0
            End Try
            Try
                variSum22 += dr.Cells(26).Value
            Catch ex As Exception
                variSum22 += 0
            End Try
            Try
                variSum_Total += dr.Cells(27).Value
            Catch ex As Exception
                variSum_Total += 0
            End Try
            Try
                variSum_ThakitSafaiGharpati += dr.Cells(31).Value
            Catch ex As Exception
                variSum_ThakitSafaiGharpati += 0
            End Try
            Try
                variSum_ThakitSafaiPrayogicPani += dr.Cells(32).Value
            Catch ex As Exception
                variSum_ThakitSafaiPrayogicPani += 0
            End Try
            Try
                variSum22_1 += dr.Cells(33).Value
            Catch ex As Exception
                variSum22_1 += 0
            End Try
            Try
                variSum23 += dr.Cells(34).Value
            Catch ex As Exception
                variSum23 += 0
            End Try

        Next

        ' Each sum goes to the cell with the same index it was read from in dg1.
        dgNamuna9Total.Rows(0).Cells(9).Value = tot17
        dgNamuna9Total.Rows(0).Cells(10).Value = tot18
        dgNamuna9Total.Rows(0).Cells(11).Value = tot19
        dgNamuna9Total.Rows(0).Cells(12).Value = tot20
        dgNamuna9Total.Rows(0).Cells(13).Value = tot20_1

        dgNamuna9Total.Rows(0).Cells(14).Value = variSum17
        dgNamuna9Total.Rows(0).Cells(15).Value = variSum18
        dgNamuna9Total.Rows(0).Cells(16).Value = variSum19
        dgNamuna9Total.Rows(0).Cells(17).Value = variSum20
        dgNamuna9Total.Rows(0).Cells(18).Value = variSum20_1

        dgNamuna9Total.Rows(0).Cells(19).Value = no_21
        dgNamuna9Total.Rows(0).Cells(20).Value = no_22
        dgNamuna9Total.Rows(0).Cells(21).Value = no_23
        dgNamuna9Total.Rows(0).Cells(22).Value = tot21
        dgNamuna9Total.Rows(0).Cells(23).Value = tot22
        dgNamuna9Total.Rows(0).Cells(24).Value = tot23

        dgNamuna9Total.Rows(0).Cells(25).Value = variSum21
        dgNamuna9Total.Rows(0).Cells(26).Value = variSum22

        dgNamuna9Total.Rows(0).Cells(27).Value = variSum_Total

        dgNamuna9Total.Rows(0).Cells(31).Value = variSum_ThakitSafaiGharpati
        dgNamuna9Total.Rows(0).Cells(32).Value = variSum_ThakitSafaiPrayogicPani
        dgNamuna9Total.Rows(0).Cells(33).Value = variSum22_1
        dgNamuna9Total.Rows(0).Cells(34).Value = variSum23
    End Sub

    ''' <summary>
    ''' Shows the wait cursor only for the length of the call, then beeps to signal that it has
    ''' finished.
    ''' </summary>
    Private Sub btnRefreshDataImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshDataImg.Click
        Me.Cursor = Cursors.WaitCursor
        GetUpdateFromNamuna82023()
        Beep() : Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Re-reads charge amounts from tblApplicationNew into dg1, either for the current row only or
    ''' for every row when cbRefreshAll is ticked. It writes every third cell from 6 to 24 and
    ''' leaves the other cells as they are.
    ''' </summary>
    Private Sub GetUpdateFromNamuna8()

        Me.Cursor = Cursors.WaitCursor

        ' lblRowIndex.Text is converted to a row index. The ID in that row's cell 0 picks the row
        ' to refresh in single-row mode.
        Dim currentID As String = dg1.Rows(lblRowIndex.Text).Cells(0).Value
        Dim no_17 As Double = 0
        Dim no_18 As Double = 0
        Dim no_19 As Double = 0
        Dim no_20 As Double = 0
        Dim no_20_1 As Double = 0
        Dim no_21 As Double = 0
        Dim tmpSQL As String = ""
        Dim cmddb As OleDb.OleDbCommand
        Dim rsdb As OleDb.OleDbDataReader

        Call ConnectToDatabase()

        ' Finally closes the connection and restores the cursor even if a read or a cell write
        ' throws partway through the loop.
        Try
        For Each dr As DataGridViewRow In dg1.Rows
            ' In single-row mode, rows whose ID differs from currentID are passed over without a
            ' query.
            If cbRefreshAll.Checked = False Then
                If dr.Cells(0).Value = currentID Then
                    tmpSQL = "Select * from tblApplicationNew where id=" & dr.Cells(0).Value & ""
                    cmddb = New OleDb.OleDbCommand(tmpSQL, cnn)
                    rsdb = cmddb.ExecuteReader
                    If rsdb.Read Then
                        dr.Cells(6).Value = rsdb("App_17_Total1")
                        dr.Cells(9).Value = rsdb("App_18_Total1")
                        dr.Cells(12).Value = rsdb("App_19_total1")
                        dr.Cells(15).Value = rsdb("App_20_total1")
                        dr.Cells(18).Value = rsdb("App_20_total1_1")
                        dr.Cells(21).Value = rsdb("App_SafaiKarChalu")
                        dr.Cells(24).Value = rsdb("App_LatrinKarChalu")
                    End If
                    rsdb.Close()
                    ' Only one row carries the ID, so the loop stops once that row is refreshed.
                    Exit For
                End If
            ElseIf cbRefreshAll.Checked = True Then
                ' Refresh-all mode runs one query per row, each by the row's own ID.
                tmpSQL = "Select * from tblApplicationNew where id=" & dr.Cells(0).Value & ""
                cmddb = New OleDb.OleDbCommand(tmpSQL, cnn)
                rsdb = cmddb.ExecuteReader
                If rsdb.Read Then
                    dr.Cells(6).Value = rsdb("App_17_Total1")
                    dr.Cells(9).Value = rsdb("App_18_Total1")
                    dr.Cells(12).Value = rsdb("App_19_total1")
                    dr.Cells(15).Value = rsdb("App_20_total1")
                    dr.Cells(18).Value = rsdb("App_20_total1_1")
                    dr.Cells(21).Value = rsdb("App_SafaiKarChalu")
                    dr.Cells(24).Value = rsdb("App_LatrinKarChalu")
                End If
                rsdb.Close()
            End If

            ' Both references are cleared after every row, including rows skipped in single-row
            ' mode, before the next pass reassigns them.
            cmddb = Nothing
            rsdb = Nothing
        Next
        Finally
            Call DisconnectDatabase()
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub



End Class
