' Values a property and works out its yearly taxes for the application form, writing every figure
' into display labels. BuildTbl2 reads plot and construction sizes from text boxes and walks a set
' of parallel list boxes, one entry per construction row. It converts square feet to square metres
' by dividing by 10.76, values the land, building and construction parts, builds the per-row
' rental-value and tax columns, then adds water, lighting and health charges read from rate tables
' through CheckFieldData. calculateEmptyPloatAreaAndSetRates and CalculateElectAndHealthTax read
' totals from labels, so those labels must hold numeric text first. The cbNoTax checkbox zeroes
' the charges each method sets.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing

Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every text box read here must hold numeric text, or CDbl throws. Every parallel list box
    ''' must have at least as many items as lsttmpConstType, because both loops index them all by
    ''' that count.
    ''' </summary>
    Private Sub BuildTbl2()
        Dim strConstType As String

        lblBuildingBharank.Text = "1"
        lblRoadName.Text = txtRoadName.Text
        lblCitySurvey.Text = txtCTsurveyNo.Text
        lblPropertyNo.Text = txtPropNo.Text
        lblOwnerName.Text = txtNAme.Text
        lblBhogwatdarName.Text = txtBhogwatdar.Text
        lblsrno.Text = txtSrNo.Text
        lblConstructionYear.Text = txtConstructionYear.Text & vbCr & txtConstructionYear1.Text
        lblAreaSqFT.Text = txtConstructionArea1.Text & " x " & txtConstructionArea2.Text
        Dim aaa As Double
        aaa = FormatNumber((CDbl(txtConstructionArea1.Text) * CDbl(txtConstructionArea2.Text) / 10.76), 2)
        aaa = FormatNumber((CDbl(txtTotalArea.Text) / 10.76), 2)
        ' Total plot area in square metres, rounded to a whole number; e.g. 2152 sq ft / 10.76 =
        ' 200.
        lblAreaSqMeterTotal.Text = Math.Round(aaa, 0)
        ' This lookup gives the rate per land square metre that is multiplied into the land value
        ' further down.
        lblJaminSqFT.Text = CheckFieldData("tblRate", "Rate_Jamin", " where id=1")
        lblBuildingRateSqMeter.Text = 0
        lblConstructionRateSqMeter.Text = 0

        Dim strMType As String = ""

        Dim strConstYear1 As String = ""

        Dim dblConstructionRateSqM As Double = 0
        Dim dblBuildingRateSqM As Double = 0


        Dim dbAreaSqM As Double
        dbAreaSqM = (CDbl(txtConstructionArea1.Text) * CDbl(txtConstructionArea2.Text)) / 10.76
        dbAreaSqM = Math.Round(dbAreaSqM, 0)


        Dim dblConstruction As Double = 0
        Dim dblBuilding As Double = 0
        Dim dblGhasara As Double = 0
        Dim dblGhgarpatti As Double = 0

        ' These columns are cleared so the loop can append one line per row, and an empty label
        ' marks the first row. The rate, depreciation and square-foot rate labels are not reset
        ' here, so their new lines are appended to whatever text they already hold.
        lblConstructionYear.Text = ""
        lblMalmattaVarnan.Text = ""
        lblBhandwaliMulya.Text = ""
        lblKarachaDar.Text = ""
        lblGharpatti.Text = ""

        Dim dblGhasaraR_Total As Double = 0

        ' Row i is described by item i of every parallel list. A floor index of 0 takes its
        ' description from the construction type list, and any other index takes it from the floor
        ' type list.
        For i As Integer = 0 To lsttmpConstType.Items.Count - 1
            If lstMajlaIndex.Items(i) = 0 Then
                strMType = lsttmpConstType.Items(i).ToString()
                strConstYear1 = lstConYear.Items(i)
            Else
                strMType = lsttmpConstType.Items(i).ToString()
                strMType = lstMajlaType.Items(i)

                strConstYear1 = lstConYear.Items(i)

            End If


            ' The first row sets the text and later rows append after a newline, so the
            ' description and year columns line up row by row.
            If lblMalmattaVarnan.Text.Trim() = "" Then
                lblMalmattaVarnan.Text = strMType
                lblConstructionYear.Text = strConstYear1
            Else
                lblMalmattaVarnan.Text = lblMalmattaVarnan.Text.Trim() & vbNewLine & strMType
                lblConstructionYear.Text = lblConstructionYear.Text.Trim() & vbNewLine & strConstYear1
            End If

            Dim strConstType1, strRate1 As String
            strConstType = lstConstructionTypeCatagery.Items(i)
            strRate1 = CStr(lstRAte.Items(i))
            ' The row's sides are shown as "(side1 x side2)" under its rate, e.g. "500" then "(12
            ' x 10)".
            Dim strConstTypeSides As String = CStr("(" & lstConstructionTypeSide1.Items(i) & " x " & lstConstructionTypeSide2.Items(i) & ")")
            strConstType1 = strRate1 & vbNewLine & strConstTypeSides


            Dim dbArea As Double
            Dim dbArea1 As Double
            Dim dbArea2 As Double
            dbArea = CDbl(lstConstructionTypeSide1.Items(i)) * CDbl(lstConstructionTypeSide2.Items(i))
            Dim dblghasaraB As Double = 0
            Dim dblGhasaraR As Double = 0

            ' Category "12" feeds the construction totals and "11" feeds the building totals. "10"
            ' and any other code add nothing to either total, though the row's description, year
            ' and depreciation lines are still written.
            If strConstType = "12" Then
                If lblConstructionRateSqFT.Text.Trim() = "" Then
                    lblConstructionRateSqFT.Text = strConstType1
                Else
                    lblConstructionRateSqFT.Text = lblConstructionRateSqFT.Text & vbNewLine & strConstType1
                End If

                ' The square-metre sum keeps two decimals of the unrounded area, while the value
                ' below uses each row's area rounded to whole metres.
                dblConstructionRateSqM = FormatNumber((dblConstructionRateSqM + ((dbArea) / 10.76)), 2)

                dbArea1 = dbArea / 10.76
                dbArea1 = Math.Round(dbArea1, 0)

                ' Worked example: 12 x 10 = 120 sq ft, 120 / 10.76 = 11.15, rounded to 11 sq m,
                ' times rate 500 gives 5500. The running total is rounded again after each row.
                dblConstruction += (dbArea1 * CDbl(lstRAte.Items(i)))
                dblConstruction = Math.Round(dblConstruction, 0)
                ' Depreciation is the row value times the row's depreciation percentage; e.g. 5500
                ' x 10 / 100 = 550.
                dblGhasaraR = (((dbArea1 * CDbl(lstRAte.Items(i))) * lstGhasaraRate.Items(i)) / 100)
            ElseIf strConstType = "11" Then
                If lblBuildingRateSqFT.Text.Trim() = "" Then
                    lblBuildingRateSqFT.Text = strConstType1
                Else
                    lblBuildingRateSqFT.Text = lblBuildingRateSqFT.Text & vbNewLine & strConstType1
                End If

                dbArea2 = dbArea / 10.76
                dbArea2 = Math.Round(dbArea2, 0)

                ' Unlike the construction square-metre sum, this one is rounded to whole metres
                ' after every row.
                dblBuildingRateSqM += (dbArea / 10.76)
                dblBuildingRateSqM = Math.Round(dblBuildingRateSqM, 0)
                dblBuilding += dbArea2 * CDbl(lstRAte.Items(i))
                dblBuilding = Math.Round(dblBuilding, 0)
                dblghasaraB = (((dbArea2 * CDbl(lstRAte.Items(i))) * lstGhasaraRate.Items(i)) / 100)
            ElseIf strConstType = "10" Then

            End If
            dblGhasara += dblGhasaraR
            dblGhgarpatti += dblghasaraB
            If lblGhasaraRate.Text.Trim() = "" Then

                lblGhasaraRate.Text = lstGhasaraRate.Items(i)
            Else
                lblGhasaraRate.Text = lblGhasaraRate.Text & vbNewLine & lstGhasaraRate.Items(i)

            End If
            lblBuildingBharank.Text = "1"
            ' Only rows with floor index 0 count as footprint taken off the plot; upper floors do
            ' not reduce the land area.
            If lstMajlaIndex.Items(i) = 0 Then
                ' The footprint total is rounded after each addition, so small rows can round
                ' away; e.g. 20 x 30 = 600 sq ft, giving 55.76 and then 56.
                dblGhasaraR_Total = dblGhasaraR_Total + ((CDbl(lstConstructionTypeSide1.Items(i)) * CDbl(lstConstructionTypeSide2.Items(i))) / 10.76)
                dblGhasaraR_Total = Math.Round(dblGhasaraR_Total, 0)
            End If
        Next


        lblConstructionRateSqMeter.Text = FormatNumber(dblConstructionRateSqM, 2)
        lblBuildingRateSqMeter.Text = FormatNumber(dblBuildingRateSqM, 2)
        ' Land area equals the rounded plot square metres minus the ground footprint; e.g. 200 -
        ' 56 = 144.
        lblJaminSqMeter.Text = CDbl(lblAreaSqMeterTotal.Text) - (dblGhasaraR_Total)

        Dim dblJaminTotal As Double

        ' Land value equals land square metres times the land rate; e.g. 144 x 500 = 72000.
        dblJaminTotal = CDbl(lblJaminSqMeter.Text) * CDbl(lblJaminSqFT.Text)

        lblJaminTotal.Text = Math.Round(dblJaminTotal, 0)
        lblImaratTotal.Text = dblBuilding
        lblConstructionTotal.Text = Math.Round(dblConstruction, 0)

        Dim bhMulya As Double


        ' The rental-value total starts at the land value, and the second loop adds every row's
        ' value after depreciation, including rows with construction id 4.
        bhMulya = CDbl(lblJaminTotal.Text)
        Dim dblGharpatti1 As Double = 0
        For k As Integer = 0 To lsttmpConstType.Items.Count - 1
            ' Label 53 cleared the column, so on the first pass it is empty and the land gets the
            ' first line of each column: its value, its tax rate, and value x rate / 1000 rounded;
            ' e.g. 72000 x 2 / 1000 = 144.
            If k = 0 Then
                If lblBhandwaliMulya.Text = "" Then
                    lblBhandwaliMulya.Text = Math.Round(CDbl(lblJaminTotal.Text), 0)
                    lblKarachaDar.Text = CheckFieldData("tblRate", "Rate_JaminKaracheDar", " Where id=1")
                    Dim dblKarachaDar2 As Double = CheckFieldData("tblRate", "Rate_JaminKaracheDar", " Where id=1")
                    lblGharpatti.Text = Math.Round(CDbl(lblJaminTotal.Text) * dblKarachaDar2 / 1000, 0)

                    Dim dblBhandwaliMulya As Double = (CDbl(FormatNumber(CDbl(lblJaminTotal.Text) * dblKarachaDar2, 2))) / 1000
                    dblGharpatti1 = Math.Round(dblGharpatti1 + dblBhandwaliMulya, 0)
                End If
            End If
            If lblBhandwaliMulya.Text.Trim() = "" Then
                lblBhandwaliMulya.Text = FormatNumber(lstBhMulyaAfterGhasara.Items(k), 2)
                lblKarachaDar.Text = lstkarachedar1.Items(k)
                lblGharpatti.Text = Math.Round(CDbl(FormatNumber(CDbl(lstBhMulyaAfterGhasara.Items(k)), 2)) * CDbl(FormatNumber(CDbl(lstkarachedar1.Items(k)), 2)), 0)
                dblGharpatti1 = FormatNumber(dblGharpatti1 + CDbl(lblGharpatti.Text), 2) / 1000

            Else
                ' Rows with construction id 4 get no line in the three columns and add nothing to
                ' the property tax, yet their value still counts in the rental total below.
                If Not lstConstID.Items(k) = 4 Then
                    lblBhandwaliMulya.Text = lblBhandwaliMulya.Text & vbNewLine & FormatNumber(lstBhMulyaAfterGhasara.Items(k), 2)
                    lblKarachaDar.Text = lblKarachaDar.Text & vbNewLine & lstkarachedar1.Items(k)
                    Dim dblBhandwaliMulya As Double = CDbl(FormatNumber(CDbl(lstBhMulyaAfterGhasara.Items(k)), 2)) * CDbl(FormatNumber(CDbl(lstkarachedar1.Items(k)), 2))
                    dblBhandwaliMulya = Math.Round(dblBhandwaliMulya, 0)
                    ' Each row's shown tax is its product rounded to whole units and then divided
                    ' by 1000 with no further rounding. The column total is rounded only once,
                    ' after all rows are summed.
                    lblGharpatti.Text = lblGharpatti.Text & vbNewLine & CDbl(FormatNumber(dblBhandwaliMulya, 2)) / 1000
                    dblGharpatti1 = dblGharpatti1 + dblBhandwaliMulya / 1000
                End If

            End If


            bhMulya = FormatNumber(bhMulya + CDbl(lstBhMulyaAfterGhasara.Items(k)), 2)
        Next

        lblGhgarpattiTotal.Text = Math.Round(dblGharpatti1, 0)
        lblBhandwaliMulyTotal.Text = Math.Round(bhMulya, 0)


        Dim waterNormalTax, waterSpecialTax, waterVyavasayikTax, waterKarasPatrNasleliImaratTax As Double
        waterNormalTax = CheckFieldData("tblWaterTax", "Water_NormalTax", "Where water_ID=1")
        waterSpecialTax = CheckFieldData("tblWaterTax", "Water_SpecialTax", "Where water_ID=1")
        waterVyavasayikTax = CheckFieldData("tblWaterTax", "Water_VyavsayikTax", "Where water_ID=1")
        waterKarasPatrNasleliImaratTax = CheckFieldData("tblWaterTax", "Water_KarasPatrNasleliImaratTax", "Where water_ID=1")
        Dim dblWaterCondDate As Double = 0

        ' With cbNoTax checked, water tax is zero whatever connection is chosen.
        If cbNoTax.Checked = True Then
            lblPaniPatti.Text = CStr(0)
            lblPanipattiTotal.Text = CStr(0)
        Else

            ' Connection indexes 1 and 2 both take the special rate and index 3 takes its own
            ' rate. No selection (-1) or any later index gives 0.
            If cmbWaterConnection.SelectedIndex = 0 Then
                lblPaniPatti.Text = CStr(waterNormalTax)
            ElseIf cmbWaterConnection.SelectedIndex = 1 Then
                lblPaniPatti.Text = CStr(waterSpecialTax)
            ElseIf cmbWaterConnection.SelectedIndex = 2 Then
                lblPaniPatti.Text = CStr(waterSpecialTax)
            ElseIf cmbWaterConnection.SelectedIndex = 3 Then
                lblPaniPatti.Text = CStr(waterKarasPatrNasleliImaratTax)
            Else
                lblPaniPatti.Text = CStr(dblWaterCondDate)
            End If
        End If
        Dim areaTotal As Double
        ' These bands use the raw side product in square feet, not the square-metre figure. An
        ' area below 1 matches no band and leaves the labels as they were.
        areaTotal = CDbl(txtConstructionArea1.Text) * CDbl(txtConstructionArea2.Text)
        Dim Ele300, Ele700, Eleabove700, Health300, Health700, Healthabove700 As Double
        Ele300 = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Elect", " where id=1")
        Ele700 = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Elect", " where id=1")
        Eleabove700 = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Elect", " where id=1")
        Health300 = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Health", " where id=1")
        Health700 = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Health", " where id=1")
        Healthabove700 = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Health", " where id=1")
        If areaTotal >= 1 And areaTotal <= 300 Then
            ' Within every band, cbNoTax overrides the looked-up lighting and health charges with
            ' 0.
            If cbNoTax.Checked = True Then
                lblDiwabatti.Text = CStr(0)
                lblArogyakar.Text = CStr(0)
            Else
                lblDiwabatti.Text = CStr(Ele300)
                lblArogyakar.Text = CStr(Health300)
            End If
        ElseIf areaTotal > 300 And areaTotal <= 700 Then
            If cbNoTax.Checked = True Then
                lblDiwabatti.Text = CStr(0)
                lblArogyakar.Text = CStr(0)
            Else
                lblDiwabatti.Text = CStr(Ele700)
                lblArogyakar.Text = CStr(Health700)
            End If
        ElseIf areaTotal > 700 Then
            If cbNoTax.Checked = True Then
                lblDiwabatti.Text = CStr(0)
                lblArogyakar.Text = CStr(0)
            Else
                lblDiwabatti.Text = CStr(Eleabove700)
                lblArogyakar.Text = CStr(Healthabove700)
            End If
        End If
        ' Each charge is formatted to two decimals before the totals are summed.
        lblPanipattiTotal.Text = FormatNumber(lblPaniPatti.Text, 2)
        lblDiwabattiTotal.Text = FormatNumber(lblDiwabatti.Text, 2)
        lblArogyakarTotal.Text = FormatNumber(lblArogyakar.Text, 2)
        If lblGhgarpattiTotal.Text = "" Then
            lblGhgarpattiTotal.Text = CStr(0)
        End If
        If lblDiwabattiTotal.Text = "" Then
            lblDiwabattiTotal.Text = CStr(0)
        End If
        If lblArogyakarTotal.Text = "" Then
            lblArogyakarTotal.Text = CStr(0)
        End If
        If lblPanipattiTotal.Text = "" Then
            lblPanipattiTotal.Text = CStr(0)
        End If
        ' The grand total is property tax plus lighting, health and water charges; e.g. 144 + 12 +
        ' 8 + 600 = 764.00, shown as 764 after the final rounding.
        lblTotal.Text = FormatNumber((CDbl(lblGhgarpattiTotal.Text) + CDbl(lblDiwabattiTotal.Text) + CDbl(lblArogyakarTotal.Text) + CDbl(lblPanipattiTotal.Text)), 2)

        lblTotalTotal.Text = FormatNumber(lblTotal.Text, 2)

        lblTotalTotal.Text = Math.Round(CDbl(lblTotalTotal.Text), 0)

    End Sub
    ''' <summary>
    ''' Derives the open plot area from the gross plot and construction labels and chooses the
    ''' open-plot rate by area band. All the labels read here must already hold numbers.
    ''' </summary>
    Private Sub calculateEmptyPloatAreaAndSetRates()
        Dim totalConstruction, totalEmptyArea As Double
        totalConstruction = 0.0
        ' Only the side pairs of construction rows 4 and 5 are multiplied here.
        totalConstruction = (CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text)) + (CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text))
        totalEmptyArea = CDbl(lblConstructionAreaGross.Text) - (totalConstruction)

        ' This works out to plot minus gross construction plus rows 4 and 5; e.g. 2000 - (900 -
        ' 300) = 1400, which falls in the 1001 to 1500 band.
        lblEmptyPlotAreaSQFT1.Text = CDbl(lblTotalPlotAreaGross.Text) - (totalEmptyArea)

        totalConstruction = 0.0
        totalEmptyArea = 0.0

        Dim emptyArea As Double
        emptyArea = CDbl(lblEmptyPlotAreaSQFT1.Text)
        ' The bands are (0,500], (500,1000], (1000,1500] and above 1500, so 500.5 takes the second
        ' rate. Zero or a negative area gives rate "0".
        If (emptyArea > 0 And emptyArea <= 500) Then
            lblEmptyPlotSQFTRate1.Text = CheckFieldData("tblOpenPlotRAte", "OpenPlot_1To500SqftRate", "where OpenPlot_ID=1")
        ElseIf (emptyArea > 500 And emptyArea <= 1000) Then
            lblEmptyPlotSQFTRate1.Text = CheckFieldData("tblOpenPlotRAte", "OpenPlot_501To1000SqftRate", "where OpenPlot_ID=1")
        ElseIf (emptyArea > 1000 And emptyArea <= 1500) Then
            lblEmptyPlotSQFTRate1.Text = CheckFieldData("tblOpenPlotRAte", "OpenPlot_1001To1500SqftRate", "where OpenPlot_ID=1")
        ElseIf (emptyArea > 1500) Then
            lblEmptyPlotSQFTRate1.Text = CheckFieldData("tblOpenPlotRAte", "OpenPlot_Above1500Rate", "where OpenPlot_ID=1")
        Else
            lblEmptyPlotSQFTRate1.Text = "0"
        End If

        ' The no-tax override runs after the band choice. The second and third rate labels are
        ' written only here, and only when cbNoTax is checked.
        If cbNoTax.Checked = True Then
            lblEmptyPlotSQFTRate1.Text = CStr(0)
            lblEmptyPlotSQFTRate2.Text = CStr(0)
            lblEmptyPlotSQFTRate3.Text = CStr(0)

        End If

    End Sub

    ''' <summary>
    ''' Chooses lighting and health charges from the gross construction area and copies them into
    ''' the gross labels.
    ''' </summary>
    Private Sub CalculateElectAndHealthTax()
        Dim EleatricTaxRate, HealthTaxRate As Double
        EleatricTaxRate = 0
        HealthTaxRate = 0
        ' The bands are [1,300], [301,700] and above 700. An area below 1 or between 300 and 301,
        ' e.g. 300.5, matches none and leaves the two rate labels unchanged.
        If (CDbl(lblConstructionAreaGross.Text) >= 1 And CDbl(lblConstructionAreaGross.Text) <= 300) Then
            EleatricTaxRate = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Elect", "where EH_ID=1")
            HealthTaxRate = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Health", "where EH_ID=1")
            lblElectricTax1.Text = CStr(EleatricTaxRate)
            lblHealthTax1.Text = CStr(HealthTaxRate)

            ' Each band writes the looked-up rates first, and cbNoTax then overwrites them with
            ' "0.00".
            If cbNoTax.Checked = True Then
                lblElectricTax1.Text = "0.00"
                lblHealthTax1.Text = "0.00"

            End If
        ElseIf (CDbl(lblConstructionAreaGross.Text) >= 301 And CDbl(lblConstructionAreaGross.Text) <= 700) Then
            EleatricTaxRate = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Elect", "where EH_ID=1")
            HealthTaxRate = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Health", "where EH_ID=1")

            lblElectricTax1.Text = CStr(EleatricTaxRate)
            lblHealthTax1.Text = CStr(HealthTaxRate)
            If cbNoTax.Checked = True Then
                lblElectricTax1.Text = "0.00"
                lblHealthTax1.Text = "0.00"

            End If
        ElseIf (CDbl(lblConstructionAreaGross.Text) > 700) Then
            EleatricTaxRate = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Elect", "where EH_ID=1")
            HealthTaxRate = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Health", "where EH_ID=1")

            lblElectricTax1.Text = CStr(EleatricTaxRate)
            lblHealthTax1.Text = CStr(HealthTaxRate)
            If cbNoTax.Checked = True Then
                lblElectricTax1.Text = "0.00"
                lblHealthTax1.Text = "0.00"

            End If
        End If
        ' The gross labels copy whatever the rate labels hold, which is their earlier text when no
        ' band matched.
        lblElectricityTaxGross.Text = lblElectricTax1.Text

        lblHealthTaxGross.Text = lblHealthTax1.Text
        EleatricTaxRate = 0
        HealthTaxRate = 0
    End Sub
End Class
