' Fills the assessment sheet's labels from the form's text boxes and from parallel list boxes that
' hold one entry per construction row, then works out house tax, water tax, lighting, health,
' sanitation and toilet tax and their sum. A first pass over the rows builds the multi-line
' description, year, rate, depreciation and class columns and sums area by rate category: 12, 13
' and 14 as construction, 11 as building and 10 as open land. Land area is the entered total minus
' the built area on floor index 0, and a second pass looks up each row's tax rate to charge house
' tax per 1000 of value after depreciation. The slab taxes use an area in square feet and the
' form-level flag khj, which the opening loop sets, while GharDiwaIndex, DiwaArogyaOnKhaliJaga and
' the tax checkboxes steer the branches. Every parallel list must hold at least as many items as
' lsttmpConstType, and the area and tax text boxes must hold numbers, since CDbl and numeric
' comparisons throw on other text.
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    Private Sub BuildTbl3()
        ' Set when any row's rate type is not 10; used with khj below to tell whether every row is
        ' open land.
        Dim Khali_Ex As Boolean = False
        Dim tmp As Integer = 0

        Dim SqMetertoSqFt As Double
        Dim KhaliJagaDar As Double
        '--------Construction Details
        Dim tmpConstructionMalmattaVarnan As String
        Dim tmpConstructionVistar As String
        Dim tmpConstText As String
        Dim tmpConstructionTypeYear As String
        Dim tmpRate As String
        Dim tmpSides As String
        Dim tmpConstRateAreaWise As String
        '----------Area
        Dim AreainSqMeter As Double
        Dim tmpConstAreaTotal As Double
        '------------Ghasara of Construction
        Dim tmpConstGhasaraTotal As Double
        Dim tmpBuildingGhasaraTotal As Double
        Dim ConstGhasaraTotal As Double
        Dim BuildingGhasaraTotal As Double
        '-------------Left Over Malmatta ------
        Dim ConstMalmatteshilakhshetra As Double
        '-----------Malmata Total
        Dim ConstTotal As Double
        Dim TmpGrosstotal As Double
        '-----------Imarat Area Total
        Dim ImaratTotal As Double
        '-----------------------Building Rate -------------------
        Dim BuildingRateSqMeter As Double
        Dim ConstRateSqMeter As Double

        '-----------check if we have only Khuli Jaga (Construction Type 10)
        For II = 0 To lstConstructionType1.Items.Count - 1
            ' Looks up each listed type's rate category in tblConstructionRate; the Integer result
            ' is compared with the string "10" by value.
            tmp = CheckFieldDataWithVar("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription=@TmpVar1", lstConstructionType1.Items(II), Nothing)
            If tmp = "10" Then
                ' khj is form-level state read later by the lighting and health slabs; it is
                ' raised for each open-land row and is not reset at the start of this method.
                khj = True
            Else
                Khali_Ex = True
            End If
        Next
        ' With a non-empty list, khj ends True only when every row is category 10, because one
        ' open-land row plus any other row clears it. An empty list leaves khj as the previous
        ' call left it.
        If khj And Khali_Ex Then
            khj = False
        End If

        ' Square feet per square metre. When ComboBox1 index is 0 the entered sides and totals are
        ' in square feet and are divided by this; otherwise they are used as square metres.
        SqMetertoSqFt = 10.76391041670972
        lblRoadName.Text = txtRoadName.Text
        lblCitySurvey.Text = txtCTsurveyNo.Text
        lblPropertyNo.Text = txtPropNo.Text
        lblOwnerName.Text = txtNAme.Text
        lblBhogwatdarName.Text = txtBhogwatdar.Text
        lblsrno.Text = txtSrNo.Text
        lblConstructionYear.Text = txtConstructionYear.Text + vbCr + txtConstructionYear1.Text

        ' Shows one pair of sides when both pairs of dimension boxes match, else both pairs on two
        ' lines; 40 and 60 in both pairs give "40 x 60".
        If txtConstructionArea1.Text = txtConstArea_1.Text And txtConstructionArea2.Text = txtConstructionArea_2.Text Then
            lblAreaSqFT.Text = txtConstructionArea1.Text + " x " + txtConstructionArea2.Text
        Else
            lblAreaSqFT.Text = txtConstructionArea1.Text + " x " + txtConstructionArea2.Text + vbCr + txtConstArea_1.Text + " X " + txtConstructionArea_2.Text
        End If

        If ComboBox1.SelectedIndex = 0 Then
            lblAreaSqFT.Text = lblAreaSqFT.Text
        ElseIf ComboBox1.SelectedIndex = 1 Then
            lblAreaSqFT.Text = lblAreaSqFT.Text
        End If

        ' Total area in square metres for the label: with square-foot input, 1076.39 / 10.7639
        ' gives 100.00; with metre input the total is only formatted.
        If ComboBox1.SelectedIndex = 0 Then
            If CDbl(txtConstructionArea1.Text) <= 0 And CDbl(txtConstructionArea2.Text) <= 0 Then
                lblAreaSqMeterTotal.Text = FormatNumber(CDbl(txtTotalArea.Text) / SqMetertoSqFt, 2)
            Else
                lblAreaSqMeterTotal.Text = FormatNumber(CDbl(txtTotalArea.Text) / SqMetertoSqFt, 2)
            End If
        Else
            If CDbl(txtConstructionArea1.Text) <= 0 And CDbl(txtConstructionArea2.Text) <= 0 Then
                lblAreaSqMeterTotal.Text = FormatNumber(CDbl(txtTotalArea.Text), 2)
            Else
                lblAreaSqMeterTotal.Text = FormatNumber(txtTotalArea.Text, 2)
            End If
        End If

        ' Land rate per square metre, multiplied by the land area once the first pass has worked
        ' it out.
        KhaliJagaDar = CDbl(txtKhaliJagaDar.Text)
        lblBuildingRateSqMeter.Text = 0
        lblConstructionRateSqMeter.Text = 0

        tmpConstructionMalmattaVarnan = ""
        tmpConstructionVistar = ""
        ConstRateSqMeter = 0
        BuildingRateSqMeter = 0
        tmpConstAreaTotal = 0

        ' Same total area as the label above, kept unrounded for the land-area subtraction.
        If ComboBox1.SelectedIndex = 0 Then
            If CDbl(txtConstructionArea1.Text) <= 0 And CDbl(txtConstructionArea2.Text) <= 0 Then
                tmpConstAreaTotal = CDbl(txtTotalArea.Text) / SqMetertoSqFt
            Else
                tmpConstAreaTotal = CDbl(txtTotalArea.Text) / SqMetertoSqFt
            End If
        Else
            If CDbl(txtConstructionArea1.Text) <= 0 And CDbl(txtConstructionArea2.Text) <= 0 Then
                tmpConstAreaTotal = CDbl(txtTotalArea.Text)
            Else
                tmpConstAreaTotal = CDbl(txtTotalArea.Text)
            End If
        End If

        ' Running sums for the first pass; each starts at zero because the method can run again on
        ' the same form.
        ConstTotal = 0
        ImaratTotal = 0
        ConstGhasaraTotal = 0
        BuildingGhasaraTotal = 0
        ConstMalmatteshilakhshetra = 0 '-->>Left Over Malmatta ------
        '----------------------------------------------------------
        lblConstructionYear.Text = ""
        ' Cleared so the first row starts each of these multi-line columns and later rows append
        ' after a line break.
        lblMalmattaVarnan.Text = ""
        lblBhandwaliMulya.Text = ""
        lblKarachaDar.Text = ""
        lblGharpatti.Text = ""
        '----------------------------------------------------------

        Dim JaminSqFT As String
        ' Collects one line per open-land row in the form rate-(sides).
        JaminSqFT = ""

        ' First pass: index clc reads the same row from every parallel list (type, floor index,
        ' category, year, rate, sides, depreciation and class).
        For clc = 0 To lsttmpConstType.Items.Count - 1
            tmpConstText = ""
            ' Optional extra text for the description, taken only when isMalmattaVarnanTIP is set
            ' and the item is not DBNull.
            If isMalmattaVarnanTIP Then
                If Not IsDBNull(lstTmpMalmattaVarnanTIP.Items(clc)) Then
                    tmpConstText = lstTmpMalmattaVarnanTIP.Items(clc)
                End If
            End If

            ' Floor index 0 gives type-text; any other index puts the floor type in between, as
            ' type-floor-text.
            If lstMajlaIndex.Items(clc) = 0 Then
                tmpConstructionMalmattaVarnan = lsttmpConstType.Items(clc).ToString + "-" + tmpConstText
            Else
                tmpConstructionMalmattaVarnan = lsttmpConstType.Items(clc).ToString + "-" & lstMajlaType.Items(clc) & "-" & tmpConstText
            End If
            ' Open land has no construction year, so its year column shows a dash; every other
            ' category shows the row's year.
            Select Case lstConstructionTypeCatagery.Items(clc)
                Case 10
                    tmpConstructionVistar = "-"
                Case Else
                    tmpConstructionVistar = lstConYear.Items(clc)
            End Select

            ' The first row starts the description and year columns and each later row adds one
            ' line, so line n of both columns belongs to row n.
            If lblMalmattaVarnan.Text.Trim = "" Then
                lblMalmattaVarnan.Text = tmpConstructionMalmattaVarnan
                lblConstructionYear.Text = tmpConstructionVistar
            ElseIf lstMajlaIndex.Items(clc) = 0 Then  'Indicates Malmatta part of Building
                lblMalmattaVarnan.Text = lblMalmattaVarnan.Text.Trim + vbNewLine + tmpConstructionMalmattaVarnan
                lblConstructionYear.Text = lblConstructionYear.Text.Trim + vbNewLine + tmpConstructionVistar
            Else                                      'Indicates Majla part of Building
                lblMalmattaVarnan.Text = lblMalmattaVarnan.Text.Trim + vbNewLine + tmpConstructionMalmattaVarnan
                lblConstructionYear.Text = lblConstructionYear.Text.Trim + vbNewLine + tmpConstructionVistar
            End If

            'Added For Area AND its Rate Construction Wise i.e-------->> 2438 Sq Ft x Rs 186 = 453468
            tmpConstructionTypeYear = lstConstructionTypeCatagery.Items(clc)
            ' Builds the rate column entry: rate 186 with sides 40 and 60 gives "186 - (40 x 60)".
            tmpRate = lstRAte.Items(clc)
            tmpSides = "(" & lstConstructionTypeSide1.Items(clc) & " x " & lstConstructionTypeSide2.Items(clc) & ")"
            tmpConstRateAreaWise = tmpRate + " - " + tmpSides
            AreainSqMeter = 0
            ' Row area in the input unit; it is turned into square metres below only for
            ' square-foot input.
            If ComboBox1.SelectedIndex = 0 Then
                AreainSqMeter = CDbl(lstConstructionTypeSide1.Items(clc)) * CDbl(lstConstructionTypeSide2.Items(clc))
            Else
                AreainSqMeter = CDbl(lstConstructionTypeSide1.Items(clc)) * CDbl(lstConstructionTypeSide2.Items(clc))
            End If
            ' Reset per row so a category that sets neither depreciation figure adds 0 to both
            ' sums.
            tmpBuildingGhasaraTotal = 0
            tmpConstGhasaraTotal = 0

            ' Categories 12, 13 and 14 are summed as construction, 11 as building and 10 as open
            ' land; any other category adds no area or value but still adds its depreciation and
            ' class lines.
            If tmpConstructionTypeYear = "12" Or tmpConstructionTypeYear = "13" Or tmpConstructionTypeYear = "14" Then
                'This if defines Area and rate of Houses(12,13,14)
                If lblConstructionRateSqFT.Text.Trim = "" Then
                    lblConstructionRateSqFT.Text = tmpConstRateAreaWise
                Else
                    lblConstructionRateSqFT.Text = lblConstructionRateSqFT.Text + vbNewLine + tmpConstRateAreaWise
                End If

                If ComboBox1.SelectedIndex = 0 Then
                    If lstMajlaIndex.Items(clc) = 0 Then
                        ' ConstRateSqMeter accumulates construction area in square metres, not a
                        ' rate, rounded to two places after each add; a row of 430.56 sq ft adds
                        ' 40.00.
                        ConstRateSqMeter = FormatNumber(ConstRateSqMeter + AreainSqMeter / SqMetertoSqFt, 2)
                    Else
                        ConstRateSqMeter = FormatNumber(ConstRateSqMeter + AreainSqMeter / SqMetertoSqFt, 2)
                        ' Area on floors other than index 0 is also summed apart so it can be
                        ' added back when land area is worked out, leaving only floor-0 area taken
                        ' out of the plot.
                        ConstMalmatteshilakhshetra = ConstMalmatteshilakhshetra + AreainSqMeter / SqMetertoSqFt
                    End If
                Else
                    If lstMajlaIndex.Items(clc) = 0 Then
                        ConstRateSqMeter = FormatNumber(ConstRateSqMeter + AreainSqMeter, 2)
                    Else
                        ConstRateSqMeter = FormatNumber(ConstRateSqMeter + AreainSqMeter, 2)
                        ConstMalmatteshilakhshetra = ConstMalmatteshilakhshetra + AreainSqMeter
                    End If
                End If
                ' Shows the running non-floor-0 construction area.
                lblConstAreaWoMajla.Text = ConstMalmatteshilakhshetra
                Dim tmpConstArea As Double = 0
                If ComboBox1.SelectedIndex = 0 Then
                    tmpConstArea = AreainSqMeter / SqMetertoSqFt
                Else
                    tmpConstArea = AreainSqMeter
                End If

                If tmpConstructionTypeYear = "13" Then
                    SqMetertoSqFt = 10.76391041670972
                Else
                    SqMetertoSqFt = 10.76391041670972
                End If
                ' Construction value adds area in square metres times the row's rate, e.g. 40 ×
                ' 186 = 7440.
                ConstTotal = ConstTotal + tmpConstArea * CDbl(lstRAte.Items(clc))

                ' Depreciation is the value times the row's percentage over 100: 7440 × 10 / 100 =
                ' 744.
                tmpConstGhasaraTotal = (tmpConstArea * CDbl(lstRAte.Items(clc)) * lstGhasaraRate.Items(clc)) / 100

            ElseIf tmpConstructionTypeYear = "11" Then 'Area and rate of Construction type 11
                ' Building rows fill their own rate column in the same rate - (sides) form.
                If lblBuildingRateSqFT.Text.Trim = "" Then
                    lblBuildingRateSqFT.Text = tmpConstRateAreaWise
                Else
                    lblBuildingRateSqFT.Text = lblBuildingRateSqFT.Text + vbNewLine + tmpConstRateAreaWise
                End If

                Dim tmpCOnstArea1 As Double = 0
                If ComboBox1.SelectedIndex = 0 Then
                    tmpCOnstArea1 = AreainSqMeter / SqMetertoSqFt
                    ' BuildingRateSqMeter likewise sums building area in square metres, not a
                    ' rate.
                    BuildingRateSqMeter = FormatNumber(BuildingRateSqMeter + AreainSqMeter / SqMetertoSqFt, 2)
                Else
                    tmpCOnstArea1 = AreainSqMeter
                    BuildingRateSqMeter = FormatNumber(BuildingRateSqMeter + AreainSqMeter, 2)
                End If

                ' Building value adds area times rate, the same way construction value does.
                ImaratTotal = ImaratTotal + tmpCOnstArea1 * CDbl(lstRAte.Items(clc))
                tmpBuildingGhasaraTotal = (tmpCOnstArea1 * CDbl(lstRAte.Items(clc)) * lstGhasaraRate.Items(clc)) / 100
            ElseIf tmpConstructionTypeYear = "10" Then
                Dim tmpConstSiteArea As Double = 0
                tmpBuildingGhasaraTotal = tmpConstSiteArea * CDbl(lstRAte.Items(clc)) - ((tmpConstSiteArea * CDbl(lstRAte.Items(clc)) * lstGhasaraRate.Items(clc)) / 100)
                ' The open-land line uses the rate as entered; when side 2 is 1 the area is one
                ' figure, so rate 50 with sides 300 and 1 gives "50-(300)", while sides 20 and 15
                ' give "50-(20 x 15)".
                Dim tmpKhuliJagaDarFormatted As String = lstRAte.Items(clc).ToString()
                'Khuli Jagadar in square Feet
                If JaminSqFT.ToString() = "" Then
                    If CDbl(lstConstructionTypeSide2.Items(clc).ToString()) = 1 Then
                        JaminSqFT = tmpKhuliJagaDarFormatted.ToString() & "-(" + lstConstructionTypeSide1.Items(clc).ToString() + ")" & vbNewLine
                    Else
                        JaminSqFT = tmpKhuliJagaDarFormatted.ToString() & "-(" + lstConstructionTypeSide1.Items(clc).ToString() + " x " + lstConstructionTypeSide2.Items(clc).ToString() + ")" & vbNewLine
                    End If
                Else
                    If CDbl(lstConstructionTypeSide2.Items(clc).ToString()) = 1 Then
                        JaminSqFT = JaminSqFT & tmpKhuliJagaDarFormatted & "-(" + lstConstructionTypeSide1.Items(clc).ToString() + ")" & vbNewLine
                    Else
                        JaminSqFT = JaminSqFT & tmpKhuliJagaDarFormatted & "-(" + lstConstructionTypeSide1.Items(clc).ToString() + " x " + lstConstructionTypeSide2.Items(clc).ToString() + ")" & vbNewLine
                    End If
                End If
            End If

            ' Depreciation is summed by group; each row fills only its own group's figure and the
            ' other stays 0.
            ConstGhasaraTotal = ConstGhasaraTotal + tmpConstGhasaraTotal
            BuildingGhasaraTotal = BuildingGhasaraTotal + tmpBuildingGhasaraTotal

            ' Depreciation percentage and class get one line per row for every category, keeping
            ' them aligned with the description lines.
            If lblGhasaraRate.Text.Trim = "" Then
                lblGhasaraRate.Text = lstGhasaraRate.Items(clc)
            Else
                lblGhasaraRate.Text = lblGhasaraRate.Text + vbNewLine & lstGhasaraRate.Items(clc)
            End If

            If lblBuildingBharank.Text.Trim = "" Then
                lblBuildingBharank.Text = lstTmpBharank.Items(clc)
            Else
                lblBuildingBharank.Text = lblBuildingBharank.Text + vbNewLine & lstTmpBharank.Items(clc)
            End If

        Next
        ' These labels show the summed construction and building areas, which the slab-tax area
        ' reads back later.
        lblConstructionRateSqMeter.Text = FormatNumber(ConstRateSqMeter, 2)
        lblBuildingRateSqMeter.Text = FormatNumber(BuildingRateSqMeter, 2)
        TmpGrosstotal = 0
        '----------------------
        TmpGrosstotal = FormatNumber(CDbl(ConstRateSqMeter + BuildingRateSqMeter), 2)

        ' Land area is total area minus floor-0 built area: total 200, construction 80 on floor 0
        ' plus 80 upper, building 0 gives 200 - (160 - 80) = 120. Open-land rows add no built
        ' area, so they do not reduce it.
        TmpGrosstotal = tmpConstAreaTotal - (TmpGrosstotal - ConstMalmatteshilakhshetra)

        lblJaminSqMeter.Text = FormatNumber(TmpGrosstotal, 2)
        ' Land value multiplies the formatted land area by the land rate: 120 × 50 = 6000.
        lblJaminTotal.Text = lblJaminSqMeter.Text * KhaliJagaDar
        lblJaminSqFT.Text = JaminSqFT
        lblImaratTotal.Text = ImaratTotal
        lblConstructionTotal.Text = (ConstTotal)
        Dim BhaduwaliMulyaTotal As Double = 0
        Dim GhgarpattiTotal As Double = 0

        ' Second pass: for each row, shows the value after depreciation, the tax rate looked up
        ' for its type, and house tax per 1000 of that value.
        For clc = 0 To lsttmpConstType.Items.Count - 1
            Dim tmpBhaduwaliMulya As Double = 0

            '-------------------------------

            tmpBhaduwaliMulya = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", " where Rate_PropertyDescription=@TmpVar1", lsttmpConstType.Items(clc), Nothing)

            '-----------------------------------------

            If lblBhandwaliMulya.Text.Trim = "" Then
                ' For the first row the rate comes from lstConstructionType1 read at the same
                ' index; later rows use lsttmpConstType.
                tmpBhaduwaliMulya = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", " where Rate_PropertyDescription=@TmpVar1", lstConstructionType1.Items(clc), Nothing)
                ' The first row's value is shown rounded to whole units and its house tax, e.g.
                ' 300000 × 1.5 / 1000 = 450, starts the running total.
                lblBhandwaliMulya.Text = FormatNumber(lstBhMulyaAfterGhasara.Items(clc), 0)
                lblKarachaDar.Text = tmpBhaduwaliMulya
                ' No-tax shows a zero rate and makes this row's house tax 0.
                If cbNoTax.Checked = True Then
                    lblKarachaDar.Text = 0
                    tmpBhaduwaliMulya = 0
                End If
                '---------------------------
                lblGharpatti.Text = Math.Round(CDbl(lstBhMulyaAfterGhasara.Items(clc)) * (tmpBhaduwaliMulya / 1000), 0)
                '------------------------------------------
                GhgarpattiTotal = FormatNumber((GhgarpattiTotal + lblGharpatti.Text), 0)
                GhgarpattiTotal = FormatNumber(GhgarpattiTotal, 0)
                '------------------------------------------

            Else

                tmp = CheckFieldDataWithVar("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription=@TmpVar1", lsttmpConstType.Items(clc), Nothing)
                tmpBhaduwaliMulya = 0
                'Gets Construction rate from Beneath Query
                tmpBhaduwaliMulya = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", " where Rate_PropertyDescription=@TmpVar1", lsttmpConstType.Items(clc), Nothing)

                ' Later rows append their value and rate on new lines.
                lblBhandwaliMulya.Text = lblBhandwaliMulya.Text + vbNewLine & FormatNumber(lstBhMulyaAfterGhasara.Items(clc), 0)
                lblKarachaDar.Text = lblKarachaDar.Text + vbNewLine & tmpBhaduwaliMulya
                ' No-tax here zeroes only the rate used for the amount; the rate line already
                ' appended keeps the looked-up value.
                If cbNoTax.Checked = True Then
                    tmpBhaduwaliMulya = 0
                Else
                    tmpBhaduwaliMulya = tmpBhaduwaliMulya
                End If

                ' Value and rate are each rounded to two places before multiplying: 250000 × 2 =
                ' 500000, shown as 500 after dividing by 1000.
                Dim tmp1 As Double = FormatNumber(CDbl(lstBhMulyaAfterGhasara.Items(clc)), 2) * FormatNumber(CDbl(tmpBhaduwaliMulya), 2)
                '---------------------------
                lblGharpatti.Text = lblGharpatti.Text + vbNewLine + FormatNumber(tmp1 / 1000, 0)

                ' The unrounded row tax is added and the total is then rounded to a whole number,
                ' so rounding happens after each row.
                GhgarpattiTotal = GhgarpattiTotal + (tmp1 / 1000)
                '----------------------------------------------
                GhgarpattiTotal = FormatNumber(GhgarpattiTotal, 0)

            End If

            ' Value total adds each row's value rounded to a whole number.
            BhaduwaliMulyaTotal = BhaduwaliMulyaTotal + FormatNumber(lstBhMulyaAfterGhasara.Items(clc), 0)

        Next

        '-------------------------
        Dim tmpOldGhgpatti As Double = lblGhgarpattiTotal.Text
        ' Ceiling derived from pending tax further down; stays 0 when no pending tax is entered.
        Dim tmpMinGharpatti As Double = 0
        ' Provisional house-tax total, before the pending-tax ceiling and the fixed-tax override.
        lblGhgarpattiTotal.Text = Math.Round(GhgarpattiTotal, 0)

        lblBhandwaliMulyTotal.Text = BhaduwaliMulyaTotal
        '.............................
        Dim Waterkarnormal As Double = CheckFieldData("tblWaterTax", "Water_NormalTax", "Where water_ID=1")
        ' Seven water rates are read from row id 1 of tblWaterTax; a connection combo index from 0
        ' to 6 picks one of them in this order.
        Dim WaterKarspecial As Double = CheckFieldData("tblWaterTax", "Water_SpecialTax", "Where water_ID=1")
        Dim WaterKarvyavsayik As Double = CheckFieldData("tblWaterTax", "Water_VyavsayikTax", "Where water_ID=1")
        Dim WaterKarkarasNasliImarat As Double = CheckFieldData("tblWaterTax", "Water_KarasPatrNasleliImaratTax", "Where water_ID=1")
        Dim WaterKartemporary As Double = CheckFieldData("tblWaterTax", "Water_NormalTax1", "Where water_ID=1")
        Dim WaterKarTap As Double = CheckFieldData("tblWaterTax", "Water_NormalTax2", "Where water_ID=1")
        Dim WaterKarWell As Double = CheckFieldData("tblWaterTax", "Water_NormalTax3", "Where water_ID=1")

        lblPaniPatti.Text = 0
        lblPaniPattiSpecial.Text = 0
        Dim WaterCharge As Double = 0
        ' No-tax zeroes both water connections whatever the combos show.
        If cbNoTax.Checked = True Then
            lblPaniPatti.Text = 0
            lblPanipattiTotal.Text = 0
            lblPaniPattiSpecial.Text = 0
            lblPanipattiTotalSpecial.Text = 0
        Else
            ' No selection (index -1) or any index past 6 falls to WaterCharge, which is 0.
            If cmbWaterConnection.SelectedIndex = 0 Then
                lblPaniPatti.Text = Waterkarnormal
            ElseIf cmbWaterConnection.SelectedIndex = 1 Then
                lblPaniPatti.Text = WaterKarspecial
            ElseIf cmbWaterConnection.SelectedIndex = 2 Then
                lblPaniPatti.Text = WaterKarvyavsayik
            ElseIf cmbWaterConnection.SelectedIndex = 3 Then
                lblPaniPatti.Text = WaterKarkarasNasliImarat
            ElseIf cmbWaterConnection.SelectedIndex = 4 Then
                lblPaniPatti.Text = WaterKartemporary
            ElseIf cmbWaterConnection.SelectedIndex = 5 Then
                lblPaniPatti.Text = WaterKarTap
            ElseIf cmbWaterConnection.SelectedIndex = 6 Then
                lblPaniPatti.Text = WaterKarWell
            Else
                lblPaniPatti.Text = WaterCharge
            End If

            ' The second connection is charged on its own with the same index mapping, so a
            ' property can pay two water rates.
            If cmbWaterConnection1.SelectedIndex = 0 Then
                lblPaniPattiSpecial.Text = Waterkarnormal
            ElseIf cmbWaterConnection1.SelectedIndex = 1 Then
                lblPaniPattiSpecial.Text = WaterKarspecial
            ElseIf cmbWaterConnection1.SelectedIndex = 2 Then
                lblPaniPattiSpecial.Text = WaterKarvyavsayik
            ElseIf cmbWaterConnection1.SelectedIndex = 3 Then
                lblPaniPattiSpecial.Text = WaterKarkarasNasliImarat
            ElseIf cmbWaterConnection1.SelectedIndex = 4 Then
                lblPaniPattiSpecial.Text = WaterKartemporary
            ElseIf cmbWaterConnection1.SelectedIndex = 5 Then
                lblPaniPattiSpecial.Text = WaterKarTap
            ElseIf cmbWaterConnection1.SelectedIndex = 6 Then
                lblPaniPattiSpecial.Text = WaterKarWell
            Else
                lblPaniPattiSpecial.Text = WaterCharge
            End If

        End If
        '-----09 Jan ---Start
        Dim tmpIndex As String = CStr(GharDiwaIndex)
        ' Area for the slab taxes, in square feet.
        Dim tmpBuildingTotal As Double = 0 'Stores Final total area from Construction and Building so as to calculate Water TAx and Health Tax
        ' Index 0 uses the entered total, scaled up from square metres when ComboBox1 is 1; index
        ' 1 uses the summed built area, e.g. 80 sq m × 10.7639 ≈ 861.1 sq ft. Any other index, or
        ' a ComboBox1 index other than 0 or 1 under index 0, leaves the area 0.
        If GharDiwaIndex = 0 Then 'Means radio Button of Taxable area is checked By default it is checked
            If ComboBox1.SelectedIndex = 0 Then
                tmpBuildingTotal = CDbl(txtTotalArea.Text)
            ElseIf ComboBox1.SelectedIndex = 1 Then
                tmpBuildingTotal = CDbl(txtTotalArea.Text) * SqMetertoSqFt
            End If
        ElseIf GharDiwaIndex = 1 Then
            tmpBuildingTotal = (CDbl(lblBuildingRateSqMeter.Text) + CDbl(lblConstructionRateSqMeter.Text)) * SqMetertoSqFt
        End If
        '---09Jan End

        'Electricity, Health, Safai and Toilet Tax slabs as per building Area
        Dim ElectTax1To300 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Elect", " where id=1")
        ' Each tax has three rates by band, read from row id 1 of tblElectricityAndHealthTax.
        Dim ElectTax301To700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Elect", " where id=1")
        Dim ElectTaxAbove700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Elect", " where id=1")
        Dim HealthTax1To300 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Health", " where id=1")
        Dim HealthTax301To700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Health", " where id=1")
        Dim HealthTaxAbove700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Health", " where id=1")

        Dim SafaiTax1To300 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Safai", " where id=1")
        Dim SafaiTax301To700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Safai", " where id=1")
        Dim SafaiTaxAbove700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Safai", " where id=1")

        Dim ToiletTax1To300 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Latrin", " where id=1")
        Dim ToiletTax301To700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Latrin", " where id=1")
        Dim ToiletTaxAbove700 As Double = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Latrin", " where id=1")

        ' Bands run from 1 to 300, over 300 to 700, and over 700; 300.5 falls in the middle band,
        ' and anything below 1 goes to the last branch.
        Dim Tmparea As Double = tmpBuildingTotal
        Dim ToiletAmount As Double = 0
        Dim SafaiKarAmount As Double = 0
        '----------------------------------------'------------------------------------------------------------------DiwaArogya
        If Tmparea >= 1 And Tmparea <= 300 Then
            ' Lighting and health: no-tax gives 0; a property whose rows are all open land (khj)
            ' is charged only when DiwaArogyaOnKhaliJaga is 0; any other property pays the band
            ' rate.
            If cbNoTax.Checked Then
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            Else
                If Not khj Then
                    lblDiwabatti.Text = ElectTax1To300
                    lblArogyakar.Text = HealthTax1To300
                Else
                    If DiwaArogyaOnKhaliJaga = 0 Then
                        lblDiwabatti.Text = ElectTax1To300
                        lblArogyakar.Text = HealthTax1To300
                    Else
                        lblDiwabatti.Text = 0
                        lblArogyakar.Text = 0
                    End If
                End If
            End If
            ' Sanitation and toilet tax follow their own checkboxes, not no-tax; no-tax zeroes
            ' them further down.
            If cbSafaiKar.Checked Then
                SafaiKarAmount = SafaiTax1To300
            Else
                SafaiKarAmount = 0
            End If
            '-----------------------Toilet
            If cbToiletKar.Checked Then
                ToiletAmount = ToiletTax1To300
            Else
                ToiletAmount = 0
            End If
            '------------------------
        ElseIf Tmparea > 300 And Tmparea <= 700 Then
            If cbNoTax.Checked Then
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            Else
                If Not khj Then
                    lblDiwabatti.Text = ElectTax301To700
                    lblArogyakar.Text = HealthTax301To700
                Else
                    If DiwaArogyaOnKhaliJaga = 0 Then 'Khali Jaga Par Tax Laganara
                        lblDiwabatti.Text = ElectTax301To700
                        lblArogyakar.Text = HealthTax301To700
                    Else
                        lblDiwabatti.Text = 0
                        lblArogyakar.Text = 0
                    End If
                End If
            End If
            If cbSafaiKar.Checked Then
                SafaiKarAmount = SafaiTax301To700
            Else
                SafaiKarAmount = 0
            End If
            '-----------------------Toilet
            If cbToiletKar.Checked Then
                ToiletAmount = ToiletTax301To700
            Else
                ToiletAmount = 0
            End If
            '------------------------
        ElseIf Tmparea > 700 Then

            If cbNoTax.Checked Then
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            Else
                If Not khj Then
                    lblDiwabatti.Text = ElectTaxAbove700
                    lblArogyakar.Text = HealthTaxAbove700
                Else

                    ' In this band value 0 charges the band rate and value 1 waives it.
                    If DiwaArogyaOnKhaliJaga = 0 Then ' If 0 this indicates KhaliJaga Par Tax Laganara
                        lblDiwabatti.Text = ElectTaxAbove700
                        lblArogyakar.Text = HealthTaxAbove700
                    ElseIf DiwaArogyaOnKhaliJaga = 1 Then
                        lblDiwabatti.Text = 0
                        lblArogyakar.Text = 0
                    End If
                End If
            End If
            If cbSafaiKar.Checked Then
                SafaiKarAmount = SafaiTaxAbove700
            Else
                SafaiKarAmount = 0
            End If
            '-----------------------Toilet
            If cbToiletKar.Checked Then
                ToiletAmount = ToiletTaxAbove700
            Else
                ToiletAmount = 0
            End If
            '------------------------
        Else
            ' An area below 1, including 0, gets no lighting or health tax. Sanitation and toilet
            ' tax take the first band's rates.
            If cbNoTax.Checked Then
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            Else
                If Not khj Then
                    lblDiwabatti.Text = 0
                    lblArogyakar.Text = 0
                Else
                    If DiwaArogyaOnKhaliJaga = 0 Then
                        lblDiwabatti.Text = 0
                        lblArogyakar.Text = 0
                    Else
                        If DiwaArogyaOnKhaliJaga = 0 Then
                            lblDiwabatti.Text = 0
                            lblArogyakar.Text = 0
                        Else
                            lblDiwabatti.Text = 0
                            lblArogyakar.Text = 0
                        End If
                    End If
                End If
            End If
            If cbSafaiKar.Checked Then
                SafaiKarAmount = SafaiTax1To300
            Else
                SafaiKarAmount = 0
            End If
            '-----------------------Toilet
            If cbToiletKar.Checked Then
                ToiletAmount = ToiletTax1To300
            Else
                ToiletAmount = 0
            End If
            '------------------------
        End If

        ' Runs after the band choice, so any category 14 row zeroes lighting and health whatever
        ' the area.
        For clc = 0 To lstConstructionTypeCatagery.Items.Count - 1

            If lstConstructionTypeCatagery.Items(clc) = 14 Then
                'Jiran Arogya and Divabatti are added separately
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            End If

        Next
        '--------Mafi And Construction Above 700 chorus-----------
        'Added on 18/July For Dharmshala (Dataentry Operator Reported) Exempted from Gharpatti Diwa Arogya
        If cbDiwakar.Checked Then
            ' This checkbox overrides both the band result and the category result.
            lblDiwabatti.Text = 0
            lblArogyakar.Text = 0
        End If

        '---------------------------------------------------------------------------
        lblSafaiKar.Text = SafaiKarAmount
        ' Sanitation and toilet show the same amount as rate and as total.
        lblSafaiKarTotal.Text = SafaiKarAmount
        lblToilet.Text = ToiletAmount
        lblToiletTotal.Text = ToiletAmount
        ' No-tax is applied here, after the amounts were chosen by checkbox and band.
        If cbNoTax.Checked Then
            lblSafaiKar.Text = 0
            lblSafaiKarTotal.Text = 0
            lblToilet.Text = 0
            lblToiletTotal.Text = 0
        End If
        ' Each water total equals its rate, since each combo charges one connection.
        lblPanipattiTotal.Text = lblPaniPatti.Text
        lblPanipattiTotalSpecial.Text = lblPaniPattiSpecial.Text

        lblDiwabattiTotal.Text = lblDiwabatti.Text
        lblArogyakarTotal.Text = lblArogyakar.Text

        ' Replaces empty labels with 0 so the CDbl sum below cannot fail on empty text.
        If lblGhgarpattiTotal.Text = "" Then
            lblGhgarpattiTotal.Text = 0
        End If
        If lblDiwabattiTotal.Text = "" Then
            lblDiwabattiTotal.Text = 0
        End If
        If lblArogyakarTotal.Text = "" Then
            lblArogyakarTotal.Text = 0
        End If
        If lblPanipattiTotal.Text = "" Then
            lblPanipattiTotal.Text = 0
        End If
        If lblPanipattiTotalSpecial.Text = "" Then
            lblPanipattiTotalSpecial.Text = 0
        End If
        '------------------------Total Below-----VERY IMP---------------
        lblTotal.Text = FormatNumber((CDbl(lblGhgarpattiTotal.Text) + CDbl(lblDiwabattiTotal.Text) + CDbl(lblArogyakarTotal.Text) + CDbl(lblPanipattiTotal.Text) + CDbl(lblPanipattiTotalSpecial.Text) + CDbl(lblSafaiKarTotal.Text) + CDbl(lblToiletTotal.Text)), 2)
        ' This total is provisional: the house tax may still be capped or replaced below, and the
        ' same sum is redone at the end.
        lblTotalTotal.Text = FormatNumber(lblTotal.Text, 2)

        '------------------------Total Above-----VERY IMP---------------

        '----------------------Chek if We have Malmatta -------09Jan2016----------

        '-----------check if we have Construction Type 10 (Khali Jaga)
        '------------------------------------------------
        Dim MalmattaVarnan As String
        ' Heading line placed above the description when land remains and no row is open land; its
        ' text is used as stored.
        MalmattaVarnan = "[kkyh tkxk"

        ' Unlike khj, this turns True as soon as any row is category 10.
        Dim BoolMalamatta As Boolean = False

        For II As Integer = 0 To lstConstructionType1.Items.Count - 1
            tmp = CheckFieldDataWithVar("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription=@TmpVar1", lstConstructionType1.Items(II), Nothing)
            If tmp = "10" Then
                BoolMalamatta = True
                Exit For
            Else
                BoolMalamatta = False
            End If
        Next

        ' Land area from the label set after the first pass.
        Dim JminSqrtMetr As Double = lblJaminSqMeter.Text
        Dim JminSqrtMet As Double = 0

        ' Positive land area with no open-land row gets the heading line; with an open-land row
        ' the description is left as is. Zero or negative land area gets a blank first line
        ' instead.
        If JminSqrtMetr > JminSqrtMet Then
            If BoolMalamatta Then
                lblMalmattaVarnan.Text = lblMalmattaVarnan.Text
            Else
                lblMalmattaVarnan.Text = MalmattaVarnan & vbNewLine & lblMalmattaVarnan.Text
            End If

        Else
            lblMalmattaVarnan.Text = vbNewLine & lblMalmattaVarnan.Text

        End If

        ' Takes the rounded house-tax total shown above as the value to compare with the ceiling.
        tmpOldGhgpatti = lblGhgarpattiTotal.Text

        ' With pending tax entered, house tax is capped at 130% of it: pending 1000 gives a cap of
        ' 1300, so 1500 drops to 1300 and 1200 stays. Non-numeric pending text makes this
        ' comparison throw.
        If txtPendingTax.Text <> 0 Then
            tmpMinGharpatti = (txtPendingTax.Text) * 1.3

            If tmpMinGharpatti < tmpOldGhgpatti Then
                lblGhgarpattiTotal.Text = tmpMinGharpatti
            End If
        Else
            lblGhgarpattiTotal.Text = Math.Round(GhgarpattiTotal, 0)
        End If

        ' Fixed tax replaces the computed house tax and zeroes the rate and value labels;
        ' non-numeric fixed-tax text is first set to 0.
        If CbFixTax.Checked = True Then
            If IsNumeric(txtFixTax.Text) = False Then
                txtFixTax.Text = 0
            End If
            lblKarachaDar.Text = 0

            '---------------Edited and Changed ---Edited 05July 7pm
            lblKarachaDar.Text = 0

            lblBhandwaliMulya.Text = 0

            lblBhandwaliMulyTotal.Text = 0
            lblGharpatti.Text = txtFixTax.Text
            lblGhgarpattiTotal.Text = txtFixTax.Text

        End If

        ' Final total over the house tax after the cap or fixed-tax override, plus the other tax
        ' totals.
        lblTotal.Text = FormatNumber((CDbl(lblGhgarpattiTotal.Text) + CDbl(lblDiwabattiTotal.Text) + CDbl(lblArogyakarTotal.Text) + CDbl(lblPanipattiTotal.Text) + CDbl(lblPanipattiTotalSpecial.Text) + CDbl(lblSafaiKarTotal.Text) + CDbl(lblToiletTotal.Text)), 2)
        lblTotalTotal.Text = FormatNumber(lblTotal.Text, 2)

    End Sub

End Class
