Imports System.Data.OleDb

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the village's tax rows shown on frmRepGoshwara (its query in lblSqlQuery) and shows
    ''' the abstract in the layout its print button asked for, with the years typed on that form.
    ''' </summary>
    Private Sub FillGoshwara()
        Dim ds As New dsIndex
        ConnectToDatabase()
        Dim da As New OleDbDataAdapter(frmRepGoshwara.lblSqlQuery.Text, cnn)
        da.SelectCommand.Parameters.Add(New OleDbParameter("@tmpVillage", frmRepGoshwara.cmbVillage.Text))
        da.Fill(ds, "tblApplicationNew")

        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
        If ReportMode = "Goshwara1" Then
            rpt = New rptGoshwaraHindi
        ElseIf ReportMode = "GoshwaraVishesh" Then
            rpt = New rptGoshwaraVisheshPanikar
        ElseIf ReportMode = "Goshwara1Vishesh" Then
            rpt = New rptGoshwaraAkotVishesh
        Else
            rpt = New rptGoshwara
        End If
        Dim txt1 As CrystalDecisions.CrystalReports.Engine.TextObject
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtSun1")
        txt1.Text = frmRepGoshwara.txtSun1.Text
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtSun2")
        txt1.Text = frmRepGoshwara.txtSun2.Text

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Loads the print log (frmoutwordRegister's query) and shows the outward register for the
    ''' dates picked there.
    ''' </summary>
    Private Sub FillLogReport()
        Dim ds As New dsIndex
        ConnectToDatabase()
        Dim da As New OleDbDataAdapter(frmoutwordRegister.lblSql.Text, cnn)
        da.Fill(ds, "tblJawakReg")

        Dim rpt As New rptJawakReg
        Dim txt1 As CrystalDecisions.CrystalReports.Engine.TextObject
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtFromDate")
        txt1.Text = FromDate.Date
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtToDate")
        txt1.Text = toDate.Date

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Loads the Namuna 7 receipts of the period shown on frmNamuna7Report (its query in TextBox1,
    ''' with the same three values its grid was filled with) and shows the collection register.
    ''' </summary>
    Private Sub FillNamuna7VasuliReport()
        Dim ds As New dsIndex
        ConnectToDatabase()
        Dim da As New OleDbDataAdapter(frmNamuna7Report.TextBox1.Text, cnn)
        ' Bound by position, in the order of the placeholders in the register query.
        da.SelectCommand.Parameters.AddWithValue("@tmpPavtiIsDeleted", False)
        da.SelectCommand.Parameters.AddWithValue("@tmpStartDate", frmNamuna7Report.dtFromDate.Value.Date.ToString("dd/MM/yyyy"))
        da.SelectCommand.Parameters.AddWithValue("@tmpEndDate", frmNamuna7Report.dtToDate.Value.Date.ToString("dd/MM/yyyy"))
        da.Fill(ds, "tblN7Receipt")

        Dim rpt As New RptNamuna7Statement
        Dim txt1 As CrystalDecisions.CrystalReports.Engine.TextObject
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtFromDate")
        txt1.Text = frmNamuna7Report.dtFromDate.Value.Date
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtToDate")
        txt1.Text = frmNamuna7Report.dtToDate.Value.Date

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' The quick view of MDI: the village's Namuna 9 ("Namuna9 D") or one holder's 9-K bill
    ''' ("Namuna9k D") from the query MDI left in SqlForDirect.
    ''' </summary>
    Private Sub FillNamuna9D()
        Dim ds As New dsIndex
        ConnectToDatabase()
        Dim da As New OleDbDataAdapter(SqlForDirect, cnn)
        ' The search query has its values written in; the others take the village.
        da.SelectCommand.Parameters.AddWithValue("@VarVillage", VarVillage)
        da.Fill(ds, "tblNamuna9")

        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
        If ReportMode = "Namuna9k D" Then
            rpt = New rpnNamuna9k1
        Else
            rpt = New rptNamuna9
        End If
        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub
End Class
