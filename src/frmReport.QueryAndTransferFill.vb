Imports System.Data.OleDb

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the rows of a form's query by column name into the typed table its layout is bound
    ''' to and shows the report. The query is complete text (values written in), but for the
    ''' village of a Namuna 8 query, bound from VarVillage where the query names @VarVillage. Used
    ''' for the property index, the transfer entry, the Namuna 8 prints, and the certificates that
    ''' have no Fill routine of their own.
    ''' </summary>
    Private Sub FillFromQuery(ByVal strSql As String, ByVal tableName As String, ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Dim ds As New dsIndex
        ConnectToDatabase()
        Dim da As New OleDbDataAdapter(strSql, cnn)
        If InStr(strSql, "@VarVillage") > 0 Then da.SelectCommand.Parameters.AddWithValue("@VarVillage", VarVillage)
        da.Fill(ds, tableName)

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Loads the transfers between the two dates picked on frmFerfarRegister, sets the header text
    ''' as FillDakhlaRegistar does, and shows rptFerfarRegistar.
    ''' </summary>
    Private Sub FillFerfarRegister()
        Dim ds As New dsIndex
        ConnectToDatabase()
        Dim da As New OleDbDataAdapter(frmFerfarRegister.lblSql.Text, cnn)
        ' Bound by position, in the order of the placeholders in the register query.
        da.SelectCommand.Parameters.Add(New OleDbParameter("@tmpFromDate", frmFerfarRegister.dtFromDate.Value.Date))
        da.SelectCommand.Parameters.Add(New OleDbParameter("@tmpToDate", frmFerfarRegister.dtToDate.Value.Date))
        da.Fill(ds, "tblFerfar")

        Dim rpt As New rptFerfarRegistar
        Dim txt1 As CrystalDecisions.CrystalReports.Engine.TextObject
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtFromDate")
        txt1.Text = frmFerfarRegister.dtFromDate.Value.Date
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtToDate")
        txt1.Text = frmFerfarRegister.dtToDate.Value.Date
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtTitle")
        txt1.Text = "ग्रामपंचायत % " & frmSplash.lblGram.Text & " तालुका % " & frmSplash.lblTaluka.Text & "  जिल्हा % " & frmSplash.lblDistrict.Text

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub
End Class
