' Works out a property's tax figures from the construction rows and writes them into the form's
' labels. It also opens the report form in one of three modes, writes a multi-line construction
' summary back to tblApplicationNew, and fills owner details when a name is picked.
' lstConstructionType1, lstConstructionTypeSide1, lstConstructionTypeSide2 and lstConConYear are
' parallel lists read by the same index, so they must stay the same length. BuildManoraDetails
' sets lblJaminSqMeter, and PrepareFerkarData later reads it for its appended row.
' PrepareFerkarData should therefore follow a BuildManoraDetails run for that row to match the
' current rows.
Imports System.Data.OleDb

Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

#Region "Details"


    ''' <summary>
    ''' Sums rate times area for each construction row, adds a row for the uncovered part of the
    ''' plot when there is one, then picks the water, lighting and health amounts. Each multi-line
    ''' label gets one line per row, so the lines in lblMalmattaVarnan, lblKarachaDar and
    ''' lblGharpatti line up by position.
    ''' </summary>
    Private Sub BuildManoraDetails()

        ' And binds tighter than Or here. The check stops on an empty first area, or when the
        ' first area and the total area are both "0". A "0" first area with a nonzero total
        ' passes.
        If txtConstructionArea1.Text = "" Or txtConstructionArea1.Text = "0" And txtTotalArea.Text = "0" Then
            MsgBox("कृपया एकूण जागेचे क्षेत्रफळ टाका ! अन्यथा पुढे जाता येणार नाही!", MsgBoxStyle.Critical)
            Return
        End If

        lblRoadName.Text = txtRoadName.Text
        lblCitySurvey.Text = txtCTsurveyNo.Text
        lblPropertyNo.Text = txtPropNo.Text
        lblOwnerName.Text = txtNAme.Text
        lblBhogwatdarName.Text = txtBhogwatdar.Text
        lblsrno.Text = txtSrNo.Text
        lblAreaSqFT.Text = txtConstructionArea1.Text & " x " & txtConstructionArea2.Text & vbCr & txtConstArea_1.Text & " X " & txtConstructionArea_2.Text
        lblConstructionYear.Text = txtConstructionYear.Text & vbCr & txtConstructionYear1.Text
        If lblAreaSqMeterTotal.Text = "" Then lblAreaSqMeterTotal.Text = 0
        If lblConstructionRateSqMeter.Text = "" Then lblConstructionRateSqMeter.Text = 0

        Dim TotalCost As Double = 0
        Dim JaminTakinchaKharch As Double = 0
        Dim BandkamKshetrafal As Double = 0
        Dim JaminKshetrafalTotal As Double = 0
        Dim BandkamKshetrafalTotal As Double = 0

        Dim ConstructionDetails As String = ""
        Dim ConstructionYearDetails As String = ""

        Dim ConstructionRate As Double = 0
        Dim JaminRate As Double = 0

        Dim PlinthTotal As Double = 0
        Dim JaminPlinthTotal As Double


        ' An empty total area becomes "0" so the later subtraction gets a number.
        lblAreaSqMeterTotal.Text = If(txtTotalArea.Text = "", "0", txtTotalArea.Text)

        'New KarachaDar Code
        ' ---- Start KarachaDar --------
        'Check if KarchaDar MasterTable exists
        Dim JaminRateFromMasterTable As Double
        ' Rate for the uncovered plot area, looked up by a fixed description literal. It is shown
        ' in lblJaminSqFT and used only when some plot area is left over.
        JaminRateFromMasterTable = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription='euksjsph [kqyh tkxk'")
        ' ---Start of loop ----
        For UserSelectedBandkamPrakarIndex As Integer = 0 To lstConstructionType1.Items.Count() - 1
            ' Each row's rate is looked up by its description text, which SqlText quotes and
            ' escapes.
            ConstructionRate = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=" & SqlText(CStr(lstConstructionType1.Items(UserSelectedBandkamPrakarIndex))))

            If ConstructionDetails.Trim.Length = 0 Then
                ConstructionDetails = lstConstructionType1.Items(UserSelectedBandkamPrakarIndex)
                ' The first row sets the labels; later rows are added after a line break so each
                ' row keeps its own line.
                lblConstructionRateSqFT.Text = "(" & lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) & " X " & lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex) & ")"
                lblKarachaDar.Text = ConstructionRate
                ' The list items are multiplied through VB's late-bound conversion, so "10" and
                ' "20" give 200, and at a rate of 10 that row shows 2000.
                lblGharpatti.Text = (ConstructionRate * (lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) * lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)))
                PlinthTotal = (ConstructionRate * (lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) * lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)))
            Else
                ConstructionDetails = ConstructionDetails & vbCrLf & lstConstructionType1.Items(UserSelectedBandkamPrakarIndex)
                lblConstructionRateSqFT.Text = lblConstructionRateSqFT.Text & vbCrLf & "(" & lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) & " X " & lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex) & ")"
                lblKarachaDar.Text = lblKarachaDar.Text & vbCrLf & ConstructionRate
                lblGharpatti.Text = lblGharpatti.Text & vbCrLf & (ConstructionRate * (lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) * lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)))
                PlinthTotal = PlinthTotal + (ConstructionRate * (lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) * lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)))
            End If
            JaminKshetrafalTotal = JaminKshetrafalTotal + lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex)
            BandkamKshetrafalTotal = BandkamKshetrafalTotal + lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)
            BandkamKshetrafal = BandkamKshetrafal + CDbl(lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) * lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex))
        Next
        'SET THE SUM OF CONSTRUCTED AREA TO PLINTH TOTAL
        lblConstructionRateSqMeter.Text = BandkamKshetrafal

        '------ END OF Multiple Construction Types -----

        '------*******Important Lines ****************
        JaminTakinchaKharch = lblAreaSqMeterTotal.Text - lblConstructionRateSqMeter.Text
        ' Plot area minus constructed area. With a total of 500 and 220 built, this is 280. It
        ' goes negative when more is built than the plot area.
        lblJaminSqMeter.Text = JaminTakinchaKharch
        BandkamKshetrafal = 0


        lblGhasaraRate.Text = "0"
        lblBuildingBharank.Text = "-"
        lblBhandwaliMulya.Text = "-"
        lblJaminSqFT.Text = JaminRateFromMasterTable
        JaminPlinthTotal = 0.0
        ' The label text is compared to 0 numerically. Zero or a negative leftover adds no plot
        ' row and charges nothing for it.
        If lblJaminSqMeter.Text <= 0 Then
            lblMalmattaVarnan.Text = ConstructionDetails
        Else
            lblMalmattaVarnan.Text = "eukjsph [kkyh tkxk" & vbCrLf & ConstructionDetails

            ' The plot row is put before the construction rows in all three labels, so it stays on
            ' the first line everywhere.
            lblKarachaDar.Text = JaminRateFromMasterTable & vbCrLf & lblKarachaDar.Text

            JaminPlinthTotal = (lblJaminSqMeter.Text * JaminRateFromMasterTable)
            lblGharpatti.Text = JaminPlinthTotal & vbCrLf & lblGharpatti.Text
        End If


        ' Construction rows plus the plot row. With rows totalling 2400 and 280 left over at a
        ' rate of 2, this is 2400 + 560 = 2960.
        lblGhgarpattiTotal.Text = PlinthTotal + JaminPlinthTotal

        '------ END OF KARACHA DAR -------------

        '------ Water Tax -------
        Dim conWaterTax As Double = 0
        ' Indices 0 to 3 each read a different column of row Water_ID=1. With no selection (-1),
        ' or any other index, the water amount stays 0.
        If cmbWaterConnection.SelectedIndex = 0 Then
            conWaterTax = CheckFieldData("tblWaterTax", "Water_NormalTax", " where Water_ID=1")
        ElseIf cmbWaterConnection.SelectedIndex = 1 Then
            conWaterTax = CheckFieldData("tblWaterTax", "Water_SpecialTax", " where Water_ID=1")
        ElseIf cmbWaterConnection.SelectedIndex = 2 Then
            conWaterTax = CheckFieldData("tblWaterTax", "Water_VyavsayikTax", " where Water_ID=1")
        ElseIf cmbWaterConnection.SelectedIndex = 3 Then
            conWaterTax = CheckFieldData("tblWaterTax", "Water_KarasPatrNasleliImaratTax", " where Water_ID=1")
        End If



        '------Diwa & Arogya Tax --
        Dim Elect_Tax001to300 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Elect", " where id=1")
        Dim Elect_Tax301to700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Elect", " where id=1")
        Dim Elect_Tax701andAbove As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Elect", " where id=1")
        '------
        Dim Health_Tax001to300 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Health", " where id=1")
        Dim Health_Tax301to700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Health", " where id=1")
        Dim Health_Tax701andAbove As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Health", " where id=1")

        Dim TotalAreaDecision As Double = 0
        Dim DiwaTax As Double = 0

        Dim DiwaBatti As Double = 0
        Dim Arogyakar As Double = 0

        'dicition based on ghar paryant of ghardiwakar
        If (GharDiwaIndex = 0) Then
            ' With GharDiwaIndex 0 the slab is chosen from the whole plot area; otherwise it is
            ' chosen from the constructed area summed above.
            TotalAreaDecision = lblAreaSqMeterTotal.Text
        Else
            TotalAreaDecision = lblConstructionRateSqMeter.Text
        End If
        '-----
        If (TotalAreaDecision >= 1) And (TotalAreaDecision <= 300) Then
            ' Slab bounds: 300 falls in the first slab, 300.5 and 700 in the second, and 700.01 in
            ' the third. Anything below 1, including 0.5 and negative values, gets nothing.
            DiwaBatti = Elect_Tax001to300
            Arogyakar = Health_Tax001to300
        ElseIf (TotalAreaDecision > 300) And (TotalAreaDecision <= 700) Then
            DiwaBatti = Elect_Tax301to700
            Arogyakar = Health_Tax301to700
        ElseIf (TotalAreaDecision > 700) Then
            DiwaBatti = Elect_Tax701andAbove
            Arogyakar = Health_Tax701andAbove
        Else
            DiwaBatti = 0
            Arogyakar = 0
        End If

        lblPaniPatti.Text = conWaterTax
        lblPanipattiTotal.Text = conWaterTax
        lblDiwabatti.Text = DiwaBatti
        lblDiwabattiTotal.Text = DiwaBatti
        lblArogyakar.Text = Arogyakar
        lblArogyakarTotal.Text = Arogyakar

        ' Only the lighting and health amounts are zeroed; the water amount stays shown.
        If cbNoTax.Checked = True Then
            lblDiwabatti.Text = 0
            lblDiwabattiTotal.Text = 0
            lblArogyakar.Text = 0
            lblArogyakarTotal.Text = 0
        End If

        ' arogya and diwa amount goes to manora ( DiwaArogyaOnManora = 1)
        If DiwaArogyaOnManora = 1 Then
            ' Zeroes the same four labels as cbNoTax. Either condition alone is enough.
            lblDiwabatti.Text = 0
            lblDiwabattiTotal.Text = 0

            lblArogyakar.Text = 0
            lblArogyakarTotal.Text = 0
        End If

        'FINALS
        lblTotal.Text = lblGhgarpattiTotal.Text
        ' Both totals copy only the Gharpatti sum; the water, lighting and health amounts are not
        ' added in.
        lblTotalTotal.Text = lblGhgarpattiTotal.Text

    End Sub

#End Region

    ''' <summary>
    ''' Quotes a value for SQL text and doubles any single quote, so O'Neil becomes 'O''Neil'.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return "'" & value.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Numeric input is written with the invariant culture so the decimal point is always ".";
    ''' "12.5" gives 12.5. Non-numeric input gives the bare word Null, so the comparison matches no
    ''' row.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As String) As String
        If IsNumeric(value) Then Return CDbl(value).ToString(System.Globalization.CultureInfo.InvariantCulture)
        Return "Null"
    End Function

    ''' <summary>
    ''' Sets up frmReport as a borderless, docked MDI child, then leaves the query in lblSql and
    ''' sets ReportMode and tmpPrintName before calling Show.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        Dim tmpGramName As String = cmbGram.Text.ToString
        tmpGramName = tmpGramName
        VarVillage = cmbVillage.Text

        ' The serial and property numbers are put into the text through SqlNumber and SqlText. The
        ' village clause keeps the literal @VarVillage, with VarVillage set just above.
        lblSql.Text = "Select * from tblApplicationNEw where App_SrNo=" & SqlNumber(txtSrNo.Text) & " and App_PropertyNo=" & SqlText(txtPropNo.Text) & " and App_Village=@VarVillage"
        ReportMode = "Summery New 1"
        tmpPrintName = txtNAme.Text

        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Same setup and query as Button10_Click, with only the report mode differing.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        Dim tmpGramName As String = cmbGram.Text.ToString
        tmpGramName = tmpGramName
        VarVillage = cmbVillage.Text

        lblSql.Text = "Select * from tblApplicationNEw where App_SrNo=" & SqlNumber(txtSrNo.Text) & " and App_PropertyNo=" & SqlText(txtPropNo.Text) & " and App_Village=@VarVillage"
        ReportMode = "Summery New 2"
        tmpPrintName = txtNAme.Text

        frmReport.Show()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        Dim tmpGramName As String = cmbGram.Text.ToString
        tmpGramName = tmpGramName
        VarVillage = cmbVillage.Text

        ' Picks the record by the ID in lstCode plus the village placeholder.
        lblSql.Text = "Select * from tblApplicationNEw where App_Village=@VarVillage AND ID=" & SqlNumber(lstCode.Text) & ""
        ReportMode = "Ferkar"
        tmpPrintName = txtNAme.Text

        ' Runs with UpdateData True, so the summary columns are written to the table before the
        ' report opens.
        PrepareFerkarData(True)

        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the construction summary fields as parallel multi-line strings, one line per row in
    ''' the same order. It writes them to tblApplicationNew only when UpdateData is True and fills
    ''' the fields either way.
    ''' </summary>
    Private Sub PrepareFerkarData(ByVal UpdateData As Boolean)
        BandhkamPrakar = ""
        BandhkamLambiRundi = ""
        BandhkamLambiRundiSqMtr = ""
        BandhkamKshetrafal = ""
        BandhkamKshetrafalSqmtr = ""
        BandhkamYear = ""
        SRNumber = ""
        FtOrMtr = ""
        Dim tmpBandhkamPrakar As String = ""
        Dim KshetrafalAraySqFT As Double = 0
        Dim KshetrafalArayMtr As Double = 0
        ' Square feet per square metre, with 0.3048 metres to a foot below.
        Dim SqFT_To_Mtr_Konv_Factor As Double = 10.76391041670972
        Dim Feet_To_Mtr_Konv_Factor As Double = 0.3048
        Dim srNumberCntr As Integer = 0

        Dim cmd As OleDbCommand
        Dim Cmdn As String
        Dim VillageName As String
        For UserSelectedBandkamPrakarIndex As Integer = 0 To lstConstructionType1.Items.Count - 1
            'Main Jamin
            tmpBandhkamPrakar = lstConstructionType1.Items(UserSelectedBandkamPrakarIndex)
            ' An empty BandhkamPrakar marks the first row, so no line break goes before it.
            If BandhkamPrakar = "" Then
                SRNumber = (UserSelectedBandkamPrakarIndex + 1)
                BandhkamPrakar = lstConstructionType1.Items(UserSelectedBandkamPrakarIndex)
                BandhkamLambiRundi = lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) & " X " & lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)
                ' Each side is converted to metres separately and rounded to 2 places, so 10 ft
                ' becomes 3.048 and shows as 3.05.
                BandhkamLambiRundiSqMtr = Math.Round(CDbl(lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) * Feet_To_Mtr_Konv_Factor), 2) & " X " & Math.Round(CDbl(lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex) * Feet_To_Mtr_Konv_Factor), 2)
                BandhkamKshetrafal = CDbl(lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex)) * CDbl(lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex))
                ' The area is converted before rounding. A 10 x 20 row is 200 sq ft and 200 /
                ' 10.7639 gives 18.58.
                BandhkamKshetrafalSqmtr = Math.Round(CDbl(lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex)) * CDbl(lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)) / SqFT_To_Mtr_Konv_Factor, 2)
                BandhkamYear = lstConYear.Items(UserSelectedBandkamPrakarIndex)
            Else
                SRNumber = SRNumber & vbCrLf & (UserSelectedBandkamPrakarIndex + 1)
                BandhkamPrakar = BandhkamPrakar & vbCrLf & lstConstructionType1.Items(UserSelectedBandkamPrakarIndex)
                BandhkamLambiRundi = BandhkamLambiRundi & vbCrLf & lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) & " X " & lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)
                BandhkamLambiRundiSqMtr = BandhkamLambiRundiSqMtr & vbCrLf & Math.Round(CDbl(lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex) * Feet_To_Mtr_Konv_Factor), 2) & " X " & Math.Round(CDbl(lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex) * Feet_To_Mtr_Konv_Factor), 2)
                BandhkamKshetrafal = BandhkamKshetrafal & vbCrLf & CDbl(lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex)) * CDbl(lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex))
                BandhkamKshetrafalSqmtr = BandhkamKshetrafalSqmtr & vbCrLf & Math.Round(CDbl(lstConstructionTypeSide1.Items(UserSelectedBandkamPrakarIndex)) * CDbl(lstConstructionTypeSide2.Items(UserSelectedBandkamPrakarIndex)) / SqFT_To_Mtr_Konv_Factor, 2)
                BandhkamYear = BandhkamYear & vbCrLf & lstConYear.Items(UserSelectedBandkamPrakarIndex)
            End If
            srNumberCntr = UserSelectedBandkamPrakarIndex
        Next
        ' When the last listed type is not this literal, an extra row is appended. An empty list
        ' also takes this path, and the appended row is then the first.
        If tmpBandhkamPrakar <> "[kkyh tkxk" Then
            Dim RowBreak As String = If(lstConstructionType1.Items.Count = 0, "", vbCrLf)
            ' The appended row takes the number after the last listed type.
            ' With three types it is row 4.
            SRNumber = SRNumber & RowBreak & (lstConstructionType1.Items.Count + 1)
            BandhkamPrakar = BandhkamPrakar & RowBreak & "[kkyh tkxk"
            BandhkamLambiRundi = BandhkamLambiRundi & RowBreak & "0 X 0"
            BandhkamLambiRundiSqMtr = BandhkamLambiRundiSqMtr & RowBreak & "0 X 0"
            ' The sq ft column gets lblJaminSqMeter times the factor, rounded. The sqmtr column
            ' gets the label value unchanged. Both depend on the last BuildManoraDetails run.
            BandhkamKshetrafal = BandhkamKshetrafal & RowBreak & Math.Round(lblJaminSqMeter.Text * SqFT_To_Mtr_Konv_Factor, 2)
            BandhkamKshetrafalSqmtr = BandhkamKshetrafalSqmtr & RowBreak & CDbl(lblJaminSqMeter.Text)
            BandhkamYear = BandhkamYear & RowBreak & "--"
        End If
        'Update to tblApplicationNew

        cmd = Nothing
        Cmdn = ""
        VillageName = cmbVillage.Text
        ' Writes all seven summary columns for the record matched by serial number and village.
        Cmdn = "Update tblApplicationNew Set App_FerSR=@SRNumber,App_FerBandhkamPrakar=@BandhkamPrakar,App_FerBandhkamLambiRundi=@BandhkamLambiRundi,App_FerBandhkamLambiRundiSqMtr=@BandhkamLambiRundiSqMtr,App_FerBandhkamKshetrafal=@BandhkamKshetrafal,App_BandhkamKshetrafalSqmtr=@BandhkamKshetrafalSqmtr,App_BandhkamYear=@BandhkamYear where App_SrNo=@SrNo and App_Village=@tmpAppVillage"
        ConnectToDatabase()

        cmd = New OleDbCommand(Cmdn, cnn)

        ' OleDb binds parameters by position, not by name, so these Adds must keep the order of
        ' the placeholders in the statement.
        With cmd.Parameters
            .Add(New OleDbParameter("@SRNumber", SRNumber))
            .Add(New OleDbParameter("@BandhkamPrakar", BandhkamPrakar))
            .Add(New OleDbParameter("@BandhkamLambiRundi", BandhkamLambiRundi))
            .Add(New OleDbParameter("@BandhkamLambiRundiSqMtr", BandhkamLambiRundiSqMtr))
            .Add(New OleDbParameter("@BandhkamKshetrafal", BandhkamKshetrafal))
            .Add(New OleDbParameter("@BandhkamKshetrafalSqmtr", BandhkamKshetrafalSqmtr))
            .Add(New OleDbParameter("@BandhkamYear", BandhkamYear))
            ' A non-numeric serial number is passed as DBNull, which matches no row, so the update
            ' changes nothing.
            .Add(New OleDbParameter("@SrNo", If(IsNumeric(txtSrNo.Text), CObj(CDbl(txtSrNo.Text)), DBNull.Value)))
            .Add(New OleDbParameter("@tmpAppVillage", VillageName))
        End With
        ' When UpdateData is False the command is built and disposed but never executed.
        If (UpdateData = True) Then
            cmd.ExecuteNonQuery()
        End If
        cmd.Dispose()
        cmd = Nothing

        'End of Update to tblApplicationNew
        '#################################################

        Cmdn = ""
        Dim BKProakarYear As String = ""


        ' Selection 0 and 1 choose between two fixed labels. Any other index leaves FtOrMtr empty.
        If ComboBox1.SelectedIndex = 0 Then
            BKProakarYear = "tkxsps eksteki %pkSjl QqV e/;s"
        ElseIf ComboBox1.SelectedIndex = 1 Then
            BKProakarYear = "tkxsps eksteki %pkSjl ehVj e/;s"
        End If
        FtOrMtr = BKProakarYear

        ' Closes the connection that ConnectToDatabase opened above; the close happens whether or
        ' not the update ran.
        DisconnectDatabase()
        tmpBandhkamPrakar = ""
    End Sub

    ''' <summary>
    ''' Highlights the name box while it has focus; txtNAme_Leave restores the colours.
    ''' </summary>
    Private Sub txtNAme_Enter(sender As Object, e As EventArgs) Handles txtNAme.Enter
        txtNAme.BackColor = System.Drawing.Color.LightYellow
        txtNAme.ForeColor = System.Drawing.Color.DarkBlue
    End Sub

    Private Sub txtNAme_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNAme.KeyPress
        ' Chr(13) is the Enter key, which moves focus to the wife's name box.
        If e.KeyChar = Chr(13) Then
            txtWifeName.Focus()
        End If
    End Sub

    Private Sub txtNAme_Leave(sender As Object, e As EventArgs) Handles txtNAme.Leave
        txtNAme.BackColor = System.Drawing.Color.White
        txtNAme.ForeColor = System.Drawing.Color.Black
    End Sub
    ''' <summary>
    ''' The name, holder-number and owner-ID combos are kept in step by index. Any failure while
    ''' setting the two indexes is swallowed, and the lookup still runs afterwards.
    ''' </summary>
    Private Sub txtNAme_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtNAme.SelectedIndexChanged
        If txtNAme.Text = "" Then Exit Sub
        Try
            ' If this assignment throws, the next one is skipped and cmbMalakID keeps its old
            ' index.
            cmbDharakNo.SelectedIndex = txtNAme.SelectedIndex
            cmbMalakID.SelectedIndex = txtNAme.SelectedIndex
        Catch ex As Exception

        End Try
        ' Loads the owner details for whatever cmbMalakID now shows.
        SearchMalakDetails()
    End Sub

    ''' <summary>
    ''' Reads the owner record whose ID is the value shown in cmbMalakID and copies three columns
    ''' into the form.
    ''' </summary>
    Private Sub SearchMalakDetails()
        Dim Cmdn As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim dr As OleDbDataReader = Nothing
        Dim tmpSrNo As String = ""
        Dim tmpCTSurveyNo As String = ""
        Dim tmpPatrNo As String = ""

        ' Nothing is looked up with no owner ID chosen.
        If cmbMalakID.Text = "" Or cmbMalakID.SelectedIndex = -1 Then
            Exit Sub
        End If
        Cmdn = "Select * from tblMalakMaster where ID=@MalakID"

        ConnectToDatabase()
        cmd = New OleDbCommand(Cmdn, cnn)
        ' A non-numeric ID is passed as DBNull, which matches no row, so the boxes keep their
        ' current text.
        cmd.Parameters.Add(New OleDbParameter("@MalakID", If(IsNumeric(cmbMalakID.Text), CObj(CDbl(cmbMalakID.Text)), DBNull.Value)))
        dr = cmd.ExecuteReader

        ' If several rows came back, the last row's values would remain in the boxes.
        While dr.Read()
            ' A NULL column leaves that text box as it was, so it can keep a value from an earlier
            ' owner.
            If Not IsDBNull(dr("Malak_WifeName")) Then txtWifeName.Text = dr("Malak_WifeName")
            If Not IsDBNull(dr("Malak_MobileNumber")) Then txtMobileNumber.Text = dr("Malak_MobileNumber")
            If Not IsDBNull(dr("Malak_ID")) Then txtMalakID.Text = dr("Malak_ID")
        End While

        ' Closes the connection; the reader itself is not closed first.
        DisconnectDatabase()
        cmd = Nothing
        Cmdn = Nothing
        dr = Nothing

    End Sub

    Private Sub cmbDharakNo_SelectedIndexChanged(sender As Object, e As EventArgs)
        If cmbDharakNo.Text = "" Then Exit Sub
    End Sub

End Class
