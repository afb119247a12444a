Imports System.Data.OleDb

''' <summary>
''' Village-wise abstract of the Namuna 8 entries of a gram: for each of its first three villages
''' the number of properties, each tax, the land area and the total, with the gross of the gram.
''' frmReport copies these labels into rptRep1 (MakeReport1); frmRepTax shows the same figures
''' for rptTax (MakeRepTax). Tag holds the ReportMode each one prints with.
''' </summary>
Public Class frmRep1

    Private Sub frmRep1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Namuna 8 stores this GP's own names with each entry.
        cmbDistrict.Text = frmSplash.lblDistrict.Text
        cmbTaluka.Text = frmSplash.lblTaluka.Text
        cmbGram.Text = frmSplash.lblGram.Text
        txtSun1.Text = frmSplash.txtSun1.Text
        txtSun2.Text = frmSplash.txtSun2.Text
    End Sub

    Friend Sub ShowFigures()
        ' Columns 1 to 8 of the query; column 0 of sums counts the properties.
        Dim cols() As String = {"App_17_Total1", "App_18_Total1", "App_19_total1", "App_20_total1", "App_20_total1_1", "App_SafaiKarEkun", "App_10_total1", "App_TotalGrossTax"}
        ' Rows 0 to 2 are the villages in entry order, row 3 the whole gram.
        Dim sums(3, cols.Length) As Double
        Dim villages As New List(Of String)

        ConnectToDatabase()
        Dim cmd As New OleDbCommand("Select App_Village," & String.Join(",", cols) & " from tblApplicationNew where App_Gram=@tmpGram and App_Taluka=@tmpTaluka order by id asc", cnn)
        cmd.Parameters.Add(New OleDbParameter("@tmpGram", cmbGram.Text))
        cmd.Parameters.Add(New OleDbParameter("@tmpTaluka", cmbTaluka.Text))
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        While dr.Read
            Dim v As String = dr("App_Village") & ""
            If Not villages.Contains(v) Then villages.Add(v)
            Dim r As Integer = villages.IndexOf(v)
            For c As Integer = 0 To cols.Length
                Dim x As Double = If(c = 0, 1, Val(dr(c) & ""))
                If r < 3 Then sums(r, c) += x
                sums(3, c) += x
            Next
        End While
        dr.Close()
        DisconnectDatabase()

        Dim grid()() As Label = {
            New Label() {lblVillage1, lblPropertyNo1, lblCol1_1, lblCol2_1, lblCol3_1, lblCol4_1, lblCol5_1, lblCol6_1, lblEmptySpace1, lblTotal1},
            New Label() {lblVillage2, lblPropertyNo2, lblCol1_2, lblCol2_2, lblCol3_2, lblCol4_2, lblCol5_2, lblCol6_2, lblEmptySpace2, lblTotal2},
            New Label() {lblVillage3, lblPropertyNo3, lblCol1_3, lblCol2_3, lblCol3_3, lblCol4_3, lblCol5_3, lblCol6_3, lblEmptySpace3, lblTotal3},
            New Label() {Nothing, Nothing, lblCol1Gross, lblCol2Gross, lblCol3Gross, lblCol4Gross, lblCol5Gross, lblCol6Gross, lblEmptySpaceGross, lblTotalGross}}
        For r As Integer = 0 To 3
            If r < 3 Then grid(r)(0).Text = If(r < villages.Count, villages(r), "")
            For c As Integer = 0 To cols.Length
                If grid(r)(c + 1) IsNot Nothing Then grid(r)(c + 1).Text = sums(r, c)
            Next
        Next
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        ShowFigures()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ShowFigures()
        ReportMode = Tag
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
