' Fills Crystal Reports documents and shows them in CrystalReportViewer1. MakeReport1 and
' MakeRepTax each build a new report object and copy the current text of controls on another form
' (frmRep1 or frmRepTax) into named text objects in the report section at index 4. Each then makes
' that report the viewer's source. FillTestReport reads two columns from tblApplicationNew through
' Module1's shared connection into the tblTest table of a dsIndex dataset and binds the dataset to
' an rptSummeryTest report. Timer1's tick closes the form.
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the displayed values of frmRep1 into rptRep1 one object at a time. Only the text
    ''' present on frmRep1 at call time is copied, so that form must already hold its computed
    ''' values; later changes there do not reach the report.
    ''' </summary>
    Private Sub MakeReport1()
        Dim rpt As New rptRep1
        Dim tx As CrystalDecisions.CrystalReports.Engine.TextObject

        ' Each lookup is by object name within the section at index 4, and the result is assigned
        ' to a TextObject variable. Every named object must therefore exist in that section and be
        ' a text object, or the conversion on assignment fails.
        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblVillage1")
        tx.Text = frmRep1.lblVillage1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblVillage2")
        tx.Text = frmRep1.lblVillage2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblVillage3")
        tx.Text = frmRep1.lblVillage3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblPropertyNo1")
        tx.Text = frmRep1.lblPropertyNo1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblPropertyNo2")
        tx.Text = frmRep1.lblPropertyNo2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblPropertyNo3")
        tx.Text = frmRep1.lblPropertyNo3.Text

        ' Labels are copied in groups per column, numbered 1 to 6. Each group holds three entries
        ' (_1, _2, _3) followed by a Gross value, so the report mirrors the grid of labels on
        ' frmRep1 position for position.
        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol1_1")
        tx.Text = frmRep1.lblCol1_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol1_2")
        tx.Text = frmRep1.lblCol1_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol1_3")
        tx.Text = frmRep1.lblCol1_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol1Gross")
        tx.Text = frmRep1.lblCol1Gross.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol2_1")
        tx.Text = frmRep1.lblCol2_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol2_2")
        tx.Text = frmRep1.lblCol2_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol2_3")
        tx.Text = frmRep1.lblCol2_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol2Gross")
        tx.Text = frmRep1.lblCol2Gross.Text


        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol3_1")
        tx.Text = frmRep1.lblCol3_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol3_2")
        tx.Text = frmRep1.lblCol3_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol3_3")
        tx.Text = frmRep1.lblCol3_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol3Gross")
        tx.Text = frmRep1.lblCol3Gross.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol4_1")
        tx.Text = frmRep1.lblCol4_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol4_2")
        tx.Text = frmRep1.lblCol4_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol4_3")
        tx.Text = frmRep1.lblCol4_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol4Gross")
        tx.Text = frmRep1.lblCol4Gross.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol5_1")
        tx.Text = frmRep1.lblCol5_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol5_2")
        tx.Text = frmRep1.lblCol5_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol5_3")
        tx.Text = frmRep1.lblCol5_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol5Gross")
        tx.Text = frmRep1.lblCol5Gross.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol6_1")
        tx.Text = frmRep1.lblCol6_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol6_2")
        tx.Text = frmRep1.lblCol6_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol6_3")
        tx.Text = frmRep1.lblCol6_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol6Gross")
        tx.Text = frmRep1.lblCol6Gross.Text

        ' The EmptySpace and Total groups follow the same three-plus-Gross shape as the column
        ' groups. They appear only in this report; MakeRepTax has no EmptySpace group.
        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblEmptySpace1")
        tx.Text = frmRep1.lblEmptySpace1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblEmptySpace2")
        tx.Text = frmRep1.lblEmptySpace2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblEmptySpace3")
        tx.Text = frmRep1.lblEmptySpace3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblEmptySpaceGross")
        tx.Text = frmRep1.lblEmptySpaceGross.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblTotal1")
        tx.Text = frmRep1.lblTotal1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblTotal2")
        tx.Text = frmRep1.lblTotal2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblTotal3")
        tx.Text = frmRep1.lblTotal3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblTotalGross")
        tx.Text = frmRep1.lblTotalGross.Text

        ' For the gram, taluka and district fields the source is a combo box, so the text copied
        ' is whatever the box currently displays. That may be an empty string if nothing is
        ' selected.
        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtGram")
        tx.Text = frmRep1.cmbGram.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtTaluka")
        tx.Text = frmRep1.cmbTaluka.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtDistrict")
        tx.Text = frmRep1.cmbDistrict.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtSun1")
        tx.Text = frmRep1.txtSun1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtSun2")
        tx.Text = frmRep1.txtSun2.Text

        ' The viewer source is assigned only after every text object has been set, so the first
        ' render already shows the copied values.
        CrystalReportViewer1.ReportSource = rpt
    End Sub


    ''' <summary>
    ''' Same pattern as MakeReport1, but it fills rptTax from frmRepTax. The tax layout copies only
    ''' column groups 1, 3, 4 and 5, plus the village, property, total, location and txtSun fields.
    ''' Any object added to rptTax needs a matching line here.
    ''' </summary>
    Private Sub MakeRepTax()

        Dim rpt As New rptTax
        Dim tx As CrystalDecisions.CrystalReports.Engine.TextObject



        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblVillage1")
        tx.Text = frmRepTax.lblVillage1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblVillage2")
        tx.Text = frmRepTax.lblVillage2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblVillage3")
        tx.Text = frmRepTax.lblVillage3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblPropertyNo1")
        tx.Text = frmRepTax.lblPropertyNo1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblPropertyNo2")
        tx.Text = frmRepTax.lblPropertyNo2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblPropertyNo3")
        tx.Text = frmRepTax.lblPropertyNo3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol1_1")
        tx.Text = frmRepTax.lblCol1_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol1_2")
        tx.Text = frmRepTax.lblCol1_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol1_3")
        tx.Text = frmRepTax.lblCol1_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol1Gross")
        tx.Text = frmRepTax.lblCol1Gross.Text

        ' Column group 2 is skipped here. Numbering jumps from Col1 to Col3 in both the form
        ' labels and the report object names, so the names must stay in step on both sides.
        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol3_1")
        tx.Text = frmRepTax.lblCol3_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol3_2")
        tx.Text = frmRepTax.lblCol3_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol3_3")
        tx.Text = frmRepTax.lblCol3_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol3Gross")
        tx.Text = frmRepTax.lblCol3Gross.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol4_1")
        tx.Text = frmRepTax.lblCol4_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol4_2")
        tx.Text = frmRepTax.lblCol4_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol4_3")
        tx.Text = frmRepTax.lblCol4_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol4Gross")
        tx.Text = frmRepTax.lblCol4Gross.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol5_1")
        tx.Text = frmRepTax.lblCol5_1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol5_2")
        tx.Text = frmRepTax.lblCol5_2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol5_3")
        tx.Text = frmRepTax.lblCol5_3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblCol5Gross")
        tx.Text = frmRepTax.lblCol5Gross.Text


        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblTotal1")
        tx.Text = frmRepTax.lblTotal1.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblTotal2")
        tx.Text = frmRepTax.lblTotal2.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblTotal3")
        tx.Text = frmRepTax.lblTotal3.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("lblTotalGross")
        tx.Text = frmRepTax.lblTotalGross.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtGram")
        tx.Text = frmRepTax.cmbGram.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtTaluka")
        tx.Text = frmRepTax.cmbTaluka.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtDistrict")
        tx.Text = frmRepTax.cmbDistrict.Text

        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtsun1")
        tx.Text = frmRepTax.txtSun1.Text


        tx = rpt.ReportDefinition.Sections(4).ReportObjects.Item("txtsun2")
        tx.Text = frmRepTax.txtSun2.Text


        ' Shows the filled tax report. It replaces whatever report the viewer held before.
        CrystalReportViewer1.ReportSource = rpt

    End Sub


    ''' <summary>
    ''' Each tick closes the form. While Timer1 is running, the form therefore stays open only until
    ''' its first tick, whatever report is displayed.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Close()
    End Sub


    ''' <summary>
    ''' Builds a report from database rows rather than from form controls. It reads App_Sun1 and
    ''' App_Sun2 for every row of tblApplicationNew, copies them into tblTest and binds the filled
    ''' dataset to rptSummeryTest.
    ''' </summary>
    Private Sub FillTestReport()
        Dim cmd As OleDb.OleDbCommand
        Dim ds As New dsIndex
        ds = New dsIndex
        Dim dr As OleDb.OleDbDataReader
        Dim row As DataRow = ds.tblTest.NewRow
        ds.tblTest.Rows.Clear()
        ' Module1 must set up Module1.cnn before the command below uses it. The connection is not
        ' closed in this method.
        Module1.ConnectToDatabase()
        ' The selected column order matters. The loop copies by position, so App_Sun1 lands in
        ' tblTest column 0 and App_Sun2 in column 1.
        Dim str As String = "Select App_Sun1,App_Sun2 from tblApplicationNew"
        cmd = New OleDb.OleDbCommand(str, Module1.cnn)
        dr = cmd.ExecuteReader
        Dim i As Integer = 0
        Dim rpt As rptSummeryTest
        While dr.Read
            row = ds.tblTest.NewRow
            ' Runs FieldCount times per row, which is twice for this query. tblTest must have at
            ' least that many columns, in matching order, or the indexed assignment fails.
            For i = 0 To dr.FieldCount - 1
                row(i) = dr(i)
                ' Writes the current field index into MDI's caption. After any non-empty result
                ' the caption ends as "1", the last index for two fields; with no rows it is left
                ' unchanged.
                MDI.Text = CStr(i)
            Next
            ' Adds the filled row to tblTest. Without this call the row would be created but never
            ' counted, and the report would show nothing.
            ds.tblTest.AddtblTestRow(row)
        End While
        ' The reader is closed before the command is disposed, which frees the connection for
        ' other commands.
        dr.Close()
        cmd.Dispose()
        rpt = New rptSummeryTest
        ' The whole dataset is bound, not just tblTest. If the query returned no rows, the report
        ' is shown with an empty table.
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub


End Class
