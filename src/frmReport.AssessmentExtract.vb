' Loads the village's application rows, adds a QR code image to each one and shows them in the
' summary report viewer. The query is either a direct query or SQL text held by the application
' form. The connection is opened before the fill and closed after it, so the loop works only on
' the in-memory dataset. Page margins are applied only when tmpMargin is set, and the rounding
' setting is passed to the report as a parameter.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    Private Sub FillSummeryNew2024()
        Dim da As OleDbDataAdapter
        Dim dsFill As New dsIndex
        dsFill = New dsIndex
        ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()
        End If
        Dim sql As String = ""
        ' Only the "Namuna8 D" mode uses SqlForDirect. Every other mode runs the text of the
        ' application form's lblSql label, so that form must have filled it first.
        If ReportMode = "Namuna8 D" Then
            sql = SqlForDirect
        Else
            sql = My.Forms.FrmApplicationFormNew.lblSql.Text
        End If
        da = New OleDbDataAdapter(sql, cnn)

        ' OleDb binds parameters by position, so this value fills the first placeholder in
        ' whichever query was chosen.
        da.SelectCommand.Parameters.AddWithValue("@VarVillage", VarVillage)
        Try
            ' If the fill fails, the message is shown and the report shows no rows.
            da.Fill(dsFill, "tblApplicationNew2023")


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        For Each r As dsIndex.tblApplicationNew2023Row In dsFill.tblApplicationNew2023

            Dim hh As Byte() = Nothing
            Dim id As String = r("id").ToString

            Dim App_SrNo As String = r("App_SrNo").ToString
            Dim App_Name As String = r("App_Name").ToString
            Dim App_PropertyNo As String = r("App_PropertyNo").ToString
            Dim App_21 As String = r("App_21").ToString

            ' The area is converted from square feet to square metres (about 10.764 sq ft per sq
            ' m), so 1076.39 becomes about 100. An empty or non-numeric value is left empty.
            Dim App_9_Total As String = If(IsNumeric(r("App_9_Total")), CStr(CDbl(r("App_9_Total")) / 10.76391041670972), "")
            Dim App_12_total2 As String = r("App_12_total2").ToString

            Dim App_10_total1 As String = r("App_10_total1").ToString

            ' The row's QR code carries the values read above, one to a line.
            Dim n As String = id & vbCrLf & App_SrNo & vbCrLf & App_Name & vbCrLf & App_PropertyNo & vbCrLf & App_21 & vbCrLf & App_9_Total & vbCrLf & App_12_total2 & vbCrLf & App_10_total1
            hh = GenerateQRCode(n)
            r.App_QRCode = hh

            n = ""
            hh = Nothing

            da.Dispose()

        Next r

        Dim RptDoc As New RptSummeryNew2023
        If tmpMargin Then
            ' The margin boxes hold inches, which are converted to twips. CDbl throws if any box
            ' holds non-numeric text.
            RptDoc.PrintOptions.ApplyPageMargins(New PageMargins(ConvertInchesToTwips(CDbl(txtLeft.Text)), ConvertInchesToTwips(CDbl(txtTop.Text)), ConvertInchesToTwips(CDbl(txtRight.Text)), ConvertInchesToTwips(CDbl(txtBottom.Text))))
        End If

        RptDoc.SetDataSource(dsFill)
        Try
            ' If reading the setting or setting the parameter fails, the error is ignored and the
            ' report still loads.
            Dim DbName00 As String = GetSettingRoundNumberValue()
            RptDoc.SetParameterValue("My Parameter", DbName00)
        Catch ex As Exception

        End Try

        CrystalReportViewer1.ReportSource = RptDoc
        CrystalReportViewer1.Zoom(75)

    End Sub
End Class
