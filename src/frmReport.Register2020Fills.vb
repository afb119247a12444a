Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the query a form left in its lblSql (with the village for its one placeholder, if it
    ''' has one) and copies the rows into a typed table of dsIndex: each column into the table's
    ''' column of the same name, or else into the column at the same position (the unnamed sums,
    ''' the receipt number). A value the column rejects is left out, as in the other fills.
    ''' </summary>
    Private Sub FillTableFromSql(ByVal tbl As DataTable, ByVal strSql As String, ByVal tmpVillage As String)
        Call ConnectToDatabase()
        If cnn.State = ConnectionState.Closed Then
            cnn.Open()
        End If
        Dim cmd As New OleDbCommand(strSql, cnn)
        cmd.Parameters.Add(New OleDbParameter("@VarVillage", tmpVillage))
        Dim dbReader As OleDbDataReader = cmd.ExecuteReader()
        While dbReader.Read
            Dim drow As DataRow = tbl.NewRow()
            For i As Integer = 0 To dbReader.FieldCount - 1
                Try
                    If tbl.Columns.Contains(dbReader.GetName(i)) Then
                        drow(dbReader.GetName(i)) = dbReader(i)
                    Else
                        drow(i) = dbReader(i)
                    End If
                Catch ex As Exception

                End Try
            Next
            tbl.Rows.Add(drow)
        End While
        dbReader.Close()
    End Sub

    ''' <summary>
    ''' Shows the report with the saved margins when they are set, as the other fills do.
    ''' </summary>
    Private Sub ShowFilledReport(ByVal rpt As ReportClass, ByVal ds As dsIndex)
        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' The Namuna 9 register and its demand bills and notices (frmNamuna9.PrintNamuna9): the
    ''' village's Namuna 8 entries with their year-wise row, in tblNamuna9New.
    ''' </summary>
    Private Sub FillNamuna92020()
        Dim ds As New dsIndex
        FillTableFromSql(ds.tblNamuna9New, frmNamuna9.lblSql.Text, VarVillage)

        Dim rpt As ReportClass
        Select Case ReportMode
            Case "Namuna9Gen2020", "Namuna9Gen2020Sut"
                rpt = New rptNamuna9Gen
            Case "Namuna9W2020", "Namuna9W2020Sut"
                rpt = New rptNamuna9Pani
            Case "Namuna92020Parola"
                rpt = New rptNamuna9ParolaZuller
            Case "Namuna9Gen2020Parola"
                rpt = New rptNamuna9GenParola
            Case "Namuna9W2020Parola", "Namuna9W2020ParolaPG2"
                rpt = New rptNamuna9PaniParola
            Case "Namuna92020ParolaWithSafai", "Namuna92020ParolaWithSafaiBig"
                rpt = New rptNamuna9ParolaWithSafaikar
            Case "Namuna9k2020", "Namuna9k22020", "Namuna9kColor"
                rpt = New rpnNamuna9k1
            Case "Namuna9k1Thete2020"
                rpt = New rptNamuna9K1Thete
            Case "MagniLekh2020"
                rpt = New rptMagniLekh
            Case "Namuna9k2020Parola"
                rpt = New rpnNamuna9kParola
            Case "Namuna9k2020ParolaSafai"
                rpt = New rpnNamuna9kParolaSafai
            Case "Namuna9k22020VisheshPaniWithSafai"
                rpt = New rpnNamuna9kNewVisheshPani
            Case "Namuna9k22020VisheshPaniWithSafaiWoSafai"
                rpt = New rpnNamuna9kNewVisheshPaniWoSafai
            Case "Namuna9k2020Sut"
                rpt = New rpnNamuna9kSut
            Case "MagniLekh2020Sut"
                rpt = New rpnNamuna9k1Sut
            Case Else
                ' Namuna92020, Namuna92020Big, Namuna92020PagewiseTotal, Namuna92020Sut
                rpt = New rptNamuna9
        End Select
        ShowFilledReport(rpt, ds)
    End Sub

    ''' <summary>
    ''' The second page of the Namuna 9 register, from the Namuna 8 entries' own columns
    ''' (frmNamuna9's page 2 prints), in tblMagniLekh.
    ''' </summary>
    Private Sub FillNamuna9Page2()
        Dim ds As New dsIndex
        FillTableFromSql(ds.tblMagniLekh, frmNamuna9.lblSql.Text, VarVillage)

        Dim rpt As ReportClass
        Select Case ReportMode
            Case "Namuna9Genp2VisheshPani"
                rpt = New rptNamuna9GenPG2VisheshPani
            Case "Namuna9p2Safai", "Namuna92020ParolaWithSafaiBigPG2"
                rpt = New rptNamuna9PG2Safai
            Case "Namuna9p2VisheshPani"
                rpt = New rptNamuna9PG2VisheshPani
            Case "Namuna9Genp2"
                rpt = New rptNamunaGen9Page2
            Case "Namuna9Panip2"
                rpt = New rptNamuna9PaniP2_Original
            Case Else
                ' Namuna9p2, Namuna9p2Big
                rpt = New rptNamuna9Page2
        End Select
        ShowFilledReport(rpt, ds)
    End Sub

    ''' <summary>
    ''' The year's collection register (frmNamuna9.PrintVasuliPages): each entry's receipts summed,
    ''' in tblVasuliReport.
    ''' </summary>
    Private Sub FillNamuna9Vasuli()
        Dim ds As New dsIndex
        FillTableFromSql(ds.tblVasuliReport, frmNamuna9.lblSql.Text, VarVillage)

        Dim rpt As ReportClass
        Select Case ReportMode
            Case "Namuna9AllVasuliPani"
                rpt = New rptNamuna9PaniP2_Original
            Case "Namuna9AllVasuliGenVishesh"
                rpt = New rptNamuna9VasuliGenVishesh
            Case "Namuna9AllVasuliVisheshPanikar"
                rpt = New rptNamuna9VasuliVisheshPani
            Case "Namuna9AllVasuliVisheshPanikarSafai"
                rpt = New rptNamuna9VasuliVisheshPaniSafai
            Case Else
                ' Namuna9AllVasuliGen
                rpt = New rptNamunaGen9Page2
        End Select
        ShowFilledReport(rpt, ds)
    End Sub

    ''' <summary>
    ''' A collection receipt saved from Namuna 9's collection panel, in tblNamuna10Vasuli.
    ''' </summary>
    Private Sub FillNamuna10Receipt2020()
        Dim ds As New dsIndex
        FillTableFromSql(ds.tblNamuna10Vasuli, frmNamuna9.lblSql.Text, VarVillage)
        ShowFilledReport(New RptNamuna10Receipt, ds)
    End Sub

    ''' <summary>
    ''' A Namuna 7 receipt (FrmNamuna7Pavti), in tblN7Receipt.
    ''' </summary>
    Private Sub FillNamuna7Pavti()
        Dim ds As New dsIndex
        FillTableFromSql(ds.tblN7Receipt, FrmNamuna7Pavti.lblSql.Text, VarVillage)
        ShowFilledReport(New rptNamuna7PAvti, ds)
    End Sub

    ''' <summary>
    ''' The Namuna 10 account of the receipts between two dates (RepNamunaTen2019): house, light
    ''' and health tax receipts in tblNamuna10Report, water tax receipts in tblNamuna10Pani.
    ''' </summary>
    Private Sub FillNamuna10Statement()
        Dim ds As New dsIndex
        If ReportMode = "WithPani" Then
            FillTableFromSql(ds.tblNamuna10Pani, RepNamunaTen2019.lblSql.Text, VarVillage)
        Else
            FillTableFromSql(ds.tblNamuna10Report, RepNamunaTen2019.lblSql.Text, VarVillage)
        End If
        ShowFilledReport(New RptNamuna10Statement, ds)
    End Sub
End Class
