' Turns the property entries on the form into the labels of a tax sheet. It copies the identifying
' text boxes, then walks the construction rows held in parallel list boxes to total built area,
' cost and depreciation by rate category. It then writes one tax line per row and looks up fixed
' charges by area band, and adds everything into lblTotal and lblTotalTotal. Every list box read
' with the index ik must hold at least as many items as lsttmpConstType. Labels double as
' intermediate storage: later steps parse values written by earlier ones, so the steps must run in
' the order given.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared


Partial Public Class FrmApplicationFormNew
    Inherits Form

    ''' <summary>
    ''' Text boxes are compared with 0 and passed to CDbl with implicit conversion, so a blank or
    ''' non-numeric entry in the area, total-area or pending-tax boxes raises an
    ''' InvalidCastException. The method also sets the shared field khj, which the area-band charges
    ''' read further down.
    ''' </summary>
    Private Sub BuildTbl3_old()  '  For Malmata Table 3 And  2


        ' khj becomes True if any item in lstConstructionType1 equals the marker literal.
        ' isGharPatrakVar becomes True if any item differs from it.
        Dim isGharPatrakVar As Boolean = False
        For ik = 0 To lstConstructionType1.Items.Count - 1
            If lstConstructionType1.Items(ik) = "[kkyh tkxk" Then
                khj = True
            Else
                isGharPatrakVar = True
            End If
        Next


        ' Clearing khj here means it stays True only when every item is the marker literal. For
        ' example, [marker, other] ends False and [marker, marker] ends True. With an empty list
        ' neither flag is touched, so khj keeps its previous value.
        If isGharPatrakVar = True And isGharPatrakVar = True Then
            khj = False
        End If

        ' Sqr is the divisor applied to areas when ComboBox1 index 0 is selected and the
        ' multiplier used later for the area-band basis. The value is restored to this constant
        ' inside the row loop.
        Dim Sqr As Double = 10.76391041670972
        ' Table 3 for Normal Malmatta
        lblRoadName.Text = txtRoadName.Text
        lblCitySurvey.Text = txtCTsurveyNo.Text
        lblPropertyNo.Text = txtPropNo.Text
        lblOwnerName.Text = txtNAme.Text
        lblBhogwatdarName.Text = txtBhogwatdar.Text
        lblsrno.Text = txtSrNo.Text
        lblConstructionYear.Text = txtConstructionYear.Text + vbCr + txtConstructionYear1.Text

        ' When both pairs of dimension boxes agree, one "a x b" line is shown; otherwise both
        ' pairs appear on separate lines.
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

        ' With index 0 the total area is divided by Sqr before display. Any other index shows it
        ' as entered. For example, 1076.391041670972 becomes 100.00.
        If ComboBox1.SelectedIndex = 0 Then
            If txtConstructionArea1.Text <= 0 And txtConstructionArea2.Text <= 0 Then
                lblAreaSqMeterTotal.Text = FormatNumber(CDbl(txtTotalArea.Text) / Sqr, 2)
            Else
                lblAreaSqMeterTotal.Text = FormatNumber(CDbl(txtTotalArea.Text) / Sqr, 2)
            End If

        Else

            If txtConstructionArea1.Text <= 0 And txtConstructionArea2.Text <= 0 Then
                lblAreaSqMeterTotal.Text = FormatNumber(CDbl(txtTotalArea.Text), 2)
            Else
                ' FormatNumber converts the text itself here, so a non-numeric total area fails at
                ' this point.
                lblAreaSqMeterTotal.Text = FormatNumber(txtTotalArea.Text, 2)
            End If
        End If

        ' lblJaminSqFT briefly holds the open-land rate text. It is used as a multiplier for
        ' lblJaminTotal and afterwards replaced by tmpkhj.
        lblJaminSqFT.Text = txtKhaliJagaDar.Text
        lblBuildingRateSqMeter.Text = 0 ' In
        lblConstructionRateSqMeter.Text = 0 ' Out
        Dim tmpBuildingRateSqMeterTypeName As String = ""
        Dim tmpConstructionRateSqMeterTypeName As String = ""
        Dim tmpBuildingRateSqMeter As Double = 0
        Dim tmpConstructionRateSqMeter As Double = 0
        Dim tottalTmpArea As Double = 0
        ' tottalTmpArea holds the same figure as lblAreaSqMeterTotal, but unrounded. The built
        ' areas are later subtracted from it to give the remaining land.
        If ComboBox1.SelectedIndex = 0 Then
            If txtConstructionArea1.Text <= 0 And txtConstructionArea2.Text <= 0 Then
                tottalTmpArea = CDbl(txtTotalArea.Text) / Sqr
            Else
                tottalTmpArea = (CDbl(txtTotalArea.Text) / Sqr)
            End If

        Else
            If txtConstructionArea1.Text <= 0 And txtConstructionArea2.Text <= 0 Then
                tottalTmpArea = CDbl(txtTotalArea.Text)
            Else
                tottalTmpArea = (CDbl(txtTotalArea.Text))
            End If

        End If
        'Table 3 ends
        'Table 1  -Naksha
        Dim tmpTotalRateConstruction As Double = 0
        Dim tmpTotalRateGhasara As Double = 0
        Dim tmpTotalRateGhasaraImarat As Double = 0
        Dim tmpTotalRateImarat As Double = 0
        ' These labels are built by appending inside the loops, and each loop treats an empty
        ' label as "first line". They must therefore be cleared before the loops start.
        lblConstructionYear.Text = ""
        lblMalmattaVarnan.Text = ""
        lblBhandwaliMulya.Text = ""
        lblKarachaDar.Text = ""
        lblGharpatti.Text = ""
        Dim tmpkhj As String = ""
        ' One pass per construction row. Each row adds a line to the description and year labels,
        ' adds area and cost to its category's totals, and always adds a depreciation-rate line
        ' and a Bharank line.
        For ik = 0 To lsttmpConstType.Items.Count - 1
            Dim tmpMalmattavaranTIP As String = ""
            ' The optional suffix is read only when isMalmattaVarnanTIP is set. A DBNull item
            ' leaves it empty, so the name ends with "-".
            If isMalmattaVarnanTIP = True Then
                If Not IsDBNull(lstTmpMalmattaVarnanTIP.Items(ik)) Then
                    tmpMalmattavaranTIP = lstTmpMalmattaVarnanTIP.Items(ik)
                End If
            End If
            ' Rows whose lstMajlaIndex is 0 are named "type-suffix". Other rows insert the
            ' lstMajlaType item, giving "type-majla-suffix".
            If lstMajlaIndex.Items(ik) = 0 Then
                tmpBuildingRateSqMeterTypeName = lsttmpConstType.Items(ik).ToString + "-" + tmpMalmattavaranTIP
            Else
                tmpBuildingRateSqMeterTypeName = lsttmpConstType.Items(ik).ToString + "-" & lstMajlaType.Items(ik) & "-" & tmpMalmattavaranTIP
            End If
            ' Category 10 rows show "-" in the year column in place of lstConYear.
            If lstConstructionTypeCatagery.Items(ik) = 10 Then
                tmpConstructionRateSqMeterTypeName = "-"
            Else
                tmpConstructionRateSqMeterTypeName = (lstConYear.Items(ik))

            End If


            ' The first row starts the label and later rows are appended after a line break. This
            ' keeps line n of each label on the same row.
            If lblMalmattaVarnan.Text.Trim = "" Then
                lblMalmattaVarnan.Text = tmpBuildingRateSqMeterTypeName
                lblConstructionYear.Text = tmpConstructionRateSqMeterTypeName
            Else
                If lstMajlaIndex.Items(ik) = 0 Then
                    lblMalmattaVarnan.Text = lblMalmattaVarnan.Text.Trim + vbCrLf + tmpBuildingRateSqMeterTypeName
                    lblConstructionYear.Text = lblConstructionYear.Text.Trim + vbCrLf + tmpConstructionRateSqMeterTypeName
                Else
                    lblMalmattaVarnan.Text = lblMalmattaVarnan.Text.Trim + vbCrLf + tmpBuildingRateSqMeterTypeName
                    lblConstructionYear.Text = lblConstructionYear.Text.Trim + vbCrLf + tmpConstructionRateSqMeterTypeName

                End If

            End If
            ' The category id is compared as text against "10" to "13". A row with any other id
            ' adds no area, cost or text to tmpkhj, but still adds its depreciation-rate and
            ' Bharank lines.
            Dim tmpRateCatID As String = lstConstructionTypeCatagery.Items(ik)
            Dim tmpTotalRateSidesTypeName As String = lstRAte.Items(ik)
            ' tmpType is the display line "rate - (side1 x side2)" used by the category labels.
            Dim tmpTotalRateSides As String = "(" & lstConstructionTypeSide1.Items(ik) & " x " & lstConstructionTypeSide2.Items(ik) & ")"
            Dim tmpType As String = tmpTotalRateSidesTypeName + " - " + tmpTotalRateSides
            Dim tmpTotalRateSidesArea As Double = 0
            ' The raw area is side1 × side2. Sqr is applied later, only where ComboBox1 index is
            ' 0.
            If ComboBox1.SelectedIndex = 0 Then
                tmpTotalRateSidesArea = (CDbl(lstConstructionTypeSide1.Items(ik)) * CDbl(lstConstructionTypeSide2.Items(ik)))
            Else
                tmpTotalRateSidesArea = (CDbl(lstConstructionTypeSide1.Items(ik)) * CDbl(lstConstructionTypeSide2.Items(ik)))
            End If
            'Ghasara

            Dim tmpGhasaraRateConstruction As Double = 0
            Dim tmpGhasaraRateImarat As Double = 0
            ' For categories 12 and 13, area joins tmpConstructionRateSqMeter only for rows with
            ' lstMajlaIndex 0. Other rows still add their cost and depreciation. Assigning the
            ' FormatNumber string back to a Double rounds the running total to 2 decimals at each
            ' step. For example, 0 + 215.278/Sqr gives 20.00.
            If tmpRateCatID = "12" Or tmpRateCatID = "13" Then 'Malmatta
                If lblConstructionRateSqFT.Text.Trim = "" Then
                    lblConstructionRateSqFT.Text = tmpType
                Else
                    lblConstructionRateSqFT.Text = lblConstructionRateSqFT.Text + vbCrLf + tmpType
                End If

                If ComboBox1.SelectedIndex = 0 Then
                    If lstMajlaIndex.Items(ik) = 0 Then

                        tmpConstructionRateSqMeter = FormatNumber(tmpConstructionRateSqMeter + (tmpTotalRateSidesArea / Sqr), 2)
                    Else
                        tmpConstructionRateSqMeter = FormatNumber(tmpConstructionRateSqMeter, 2)
                    End If
                Else
                    If lstMajlaIndex.Items(ik) = 0 Then

                        tmpConstructionRateSqMeter = FormatNumber(tmpConstructionRateSqMeter + tmpTotalRateSidesArea, 2)
                    Else
                        tmpConstructionRateSqMeter = FormatNumber(tmpConstructionRateSqMeter, 2)
                    End If
                End If

                ' The cost area uses the full row area whatever lstMajlaIndex is, unlike the area
                ' total above.
                Dim tmpConstructionRateSqMeterArea As Double = 0
                If ComboBox1.SelectedIndex = 0 Then
                    tmpConstructionRateSqMeterArea = tmpTotalRateSidesArea / Sqr
                Else
                    tmpConstructionRateSqMeterArea = tmpTotalRateSidesArea
                End If

                If tmpRateCatID = "13" Then
                    Sqr = 10.76391041670972
                Else
                    Sqr = 10.76391041670972
                End If

                ' Cost is area × rate, and depreciation is that cost × lstGhasaraRate / 100. For
                ' example, 20 × 500 gives 10000; at a rate of 10 the depreciation is 1000.
                tmpTotalRateConstruction = tmpTotalRateConstruction + ((tmpConstructionRateSqMeterArea) * CDbl(lstRAte.Items(ik)))
                tmpGhasaraRateConstruction = ((tmpConstructionRateSqMeterArea * CDbl(lstRAte.Items(ik))) * lstGhasaraRate.Items(ik)) / 100
                ' Every category 12 or 13 row resets tmpkhj to the open-land rate text. This
                ' replaces any text built from category 10 rows that came before it.
                tmpkhj = txtKhaliJagaDar.Text


            ElseIf tmpRateCatID = "11" Then ' Imarat
                ' Category 11 adds every row's area to tmpBuildingRateSqMeter, with no
                ' lstMajlaIndex check. Its cost goes to tmpTotalRateImarat.
                If lblBuildingRateSqFT.Text.Trim = "" Then
                    lblBuildingRateSqFT.Text = tmpType
                Else
                    lblBuildingRateSqFT.Text = lblBuildingRateSqFT.Text + vbCrLf + tmpType
                End If
                Dim tmpImaratRate As Double = 0

                If ComboBox1.SelectedIndex = 0 Then
                    tmpImaratRate = tmpTotalRateSidesArea / Sqr
                    tmpBuildingRateSqMeter = FormatNumber(tmpBuildingRateSqMeter + tmpTotalRateSidesArea / Sqr, 2)
                Else
                    tmpImaratRate = tmpTotalRateSidesArea
                    tmpBuildingRateSqMeter = FormatNumber(tmpBuildingRateSqMeter + tmpTotalRateSidesArea, 2)
                End If


                tmpTotalRateImarat += tmpImaratRate * CDbl(lstRAte.Items(ik))
                tmpGhasaraRateImarat = ((tmpImaratRate * CDbl(lstRAte.Items(ik))) * lstGhasaraRate.Items(ik)) / 100


            ElseIf tmpRateCatID = "10" Then 'Complex
                ' Category 10 rows add no area or cost, only the text "rate-(s1 x s2)". The first
                ' entry ends with a line break, and later entries are appended straight after it.
                Dim tmpComplexRateSidesTypeName As String = lstRAte.Items(ik).ToString


                If tmpkhj.ToString = "" Then
                    tmpkhj = tmpComplexRateSidesTypeName.ToString + "-" + "(" + lstConstructionTypeSide1.Items(ik).ToString + " x " + lstConstructionTypeSide2.Items(ik).ToString + ")" + vbCrLf
                Else
                    tmpkhj = tmpkhj + tmpComplexRateSidesTypeName + "-" + "(" + lstConstructionTypeSide1.Items(ik).ToString + " x " + lstConstructionTypeSide2.Items(ik).ToString + ")"
                End If
            End If
            ' The per-row depreciation values are reset to 0 for each row, so categories that
            ' compute none add nothing here.
            tmpTotalRateGhasara += tmpGhasaraRateConstruction
            tmpTotalRateGhasaraImarat += tmpGhasaraRateImarat


            ' Both labels gain one line per row in every category, so their lines match the row
            ' lines of the description label.
            If lblGhasaraRate.Text.Trim = "" Then
                lblGhasaraRate.Text = lstGhasaraRate.Items(ik)
            Else
                lblGhasaraRate.Text = lblGhasaraRate.Text + vbCrLf & lstGhasaraRate.Items(ik)
            End If

            If lblBuildingBharank.Text.Trim = "" Then
                lblBuildingBharank.Text = lstTmpBharank.Items(ik)
            Else
                lblBuildingBharank.Text = lblBuildingBharank.Text + vbCrLf & lstTmpBharank.Items(ik)
            End If

        Next


        ' The remaining land is the total area minus the built areas of categories 11, 12 and 13.
        ' For example, 100 − (20 + 30) = 50.00. If the rows exceed the total area, the result is
        ' negative.
        lblConstructionRateSqMeter.Text = FormatNumber(tmpConstructionRateSqMeter, 2)
        lblBuildingRateSqMeter.Text = FormatNumber(tmpBuildingRateSqMeter, 2)
        lblJaminSqMeter.Text = FormatNumber(tottalTmpArea - (tmpConstructionRateSqMeter + tmpBuildingRateSqMeter), 2)
        ' The land value is the remaining area × the open-land rate held in lblJaminSqFT. For
        ' example, 50 × 12 = 600.
        lblJaminTotal.Text = CDbl(lblJaminSqMeter.Text) * lblJaminSqFT.Text

        lblJaminSqFT.Text = tmpkhj
        lblImaratTotal.Text = tmpTotalRateImarat
        lblConstructionTotal.Text = tmpTotalRateConstruction


        'Table 2 Starts herer
        Dim tmpWebArogyaKarTipJamin As Double = CDbl(lblJaminTotal.Text)
        ' This accumulates each tax line's amount (value × rate / 1000). It is rounded to whole
        ' units after every addition.
        Dim tmpKhalaJaminKarachiDar As Double = 0
        'KarachaDar
        For ik = 0 To lsttmpConstType.Items.Count - 1
            ' On the first pass, a positive land value produces a leading open-land line. That
            ' line uses the rate CheckFieldData returns for tblConstructionRate,
            ' Rate_ConstructionRate, Rate_id=5. For example, 600 × 2 / 1000 = 1.2, which is shown
            ' as 1.
            If ik = 0 Then
                If lblBhandwaliMulya.Text = "" Then
                    If CDbl(lblJaminTotal.Text) > 0 Then
                        lblBhandwaliMulya.Text = FormatNumber(lblJaminTotal.Text, 0)

                        lblKarachaDar.Text = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", " Where Rate_id=5")
                        Dim tmpKarachaDarNaxaTable2 As Double = CDbl(lblKarachaDar.Text)
                        ' cbNoTax zeroes the rate used in the amount, but lblKarachaDar keeps the
                        ' looked-up rate.
                        If cbNoTax.Checked = True Then
                            tmpKarachaDarNaxaTable2 = 0
                        End If

                        lblGharpatti.Text = Math.Round((CDbl(lblJaminTotal.Text) * tmpKarachaDarNaxaTable2) / 1000, 0)
                        Dim tmpGharpattiKhaliJagaTable2 As Double = (FormatNumber((CDbl(lblJaminTotal.Text) * tmpKarachaDarNaxaTable2), 2)) / 1000
                        tmpKhalaJaminKarachiDar += tmpGharpattiKhaliJagaTable2

                        tmpKhalaJaminKarachiDar = FormatNumber(tmpKhalaJaminKarachiDar, 0)
                    End If


                End If
            End If

            ' If no open-land line was written (land value zero or less), the current row becomes
            ' the first line. Its rate is looked up for the row's construction type through
            ' CheckFieldDataWithVar with @TmpVar1.
            If lblBhandwaliMulya.Text.Trim = "" Then

                Dim tmpKarachaDarTable2 As Double = 0
                tmpKarachaDarTable2 = CDbl(CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", " where Rate_PropertyDescription=@TmpVar1", lsttmpConstType.Items(ik), Nothing))

                lblBhandwaliMulya.Text = FormatNumber(lstBhMulyaAfterGhasara.Items(ik), 0)
                lblKarachaDar.Text = tmpKarachaDarTable2
                If cbNoTax.Checked = True Then
                    lblKarachaDar.Text = 0
                    tmpKarachaDarTable2 = 0
                End If
                ' Amount = value × rate / 1000, rounded. For example, 100000 × 1.5 / 1000 = 150.
                ' With cbNoTax both the label and the amount are 0.
                lblGharpatti.Text = Math.Round(CDbl(lstBhMulyaAfterGhasara.Items(ik)) * (tmpKarachaDarTable2 / 1000), 0)
                tmpKhalaJaminKarachiDar = FormatNumber(tmpKhalaJaminKarachiDar + CDbl(lblGharpatti.Text), 0)
                tmpKhalaJaminKarachiDar = FormatNumber(tmpKhalaJaminKarachiDar, 0)
            Else

                ' When the label already has a line, rows whose lstConstID is 4 get no tax line.
                ' This includes row 0 when an open-land line came first. Their value still joins
                ' the total below.
                If Not lstConstID.Items(ik) = 4 Then

                    Dim tmpKarachaDarTable2 As Double = 0
                    tmpKarachaDarTable2 = CDbl(CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", " where Rate_PropertyDescription=@TmpVar1", lsttmpConstType.Items(ik), Nothing))
                    lblBhandwaliMulya.Text = lblBhandwaliMulya.Text + vbCrLf + FormatNumber(lstBhMulyaAfterGhasara.Items(ik), 0)

                    lblKarachaDar.Text = lblKarachaDar.Text + vbCrLf & tmpKarachaDarTable2
                    ' In this branch lblKarachaDar shows the looked-up rate even under cbNoTax;
                    ' only the amount becomes 0.
                    If cbNoTax.Checked = True Then
                        tmpKarachaDarTable2 = 0
                    Else
                        tmpKarachaDarTable2 = tmpKarachaDarTable2
                    End If
                    ' Value and rate are each rounded to 2 decimals before multiplying. The label
                    ' shows the per-row amount rounded to 0. The accumulator adds the unrounded
                    ' amount and then rounds the running total.
                    Dim tmpGharpattiKhaliJaga As Double = FormatNumber(CDbl(lstBhMulyaAfterGhasara.Items(ik)), 2) * FormatNumber(CDbl(tmpKarachaDarTable2), 2)
                    lblGharpatti.Text = lblGharpatti.Text + vbCrLf + FormatNumber(((tmpGharpattiKhaliJaga) / 1000), 0)
                    tmpKhalaJaminKarachiDar += ((tmpGharpattiKhaliJaga) / 1000)
                    tmpKhalaJaminKarachiDar = FormatNumber(tmpKhalaJaminKarachiDar, 0)

                End If

            End If
            If lstConstructionType1.Items(ik) = "[kkyh tkxk" Then
                ' Both branches add the row's after-depreciation value to the open-land value. The
                ' sum becomes lblBhandwaliMulyTotal.
                tmpWebArogyaKarTipJamin += FormatNumber(lstBhMulyaAfterGhasara.Items(ik), 0)
            Else
                tmpWebArogyaKarTipJamin += FormatNumber(lstBhMulyaAfterGhasara.Items(ik), 0)

            End If

        Next
        Dim tmpBhandwaliMulyaImaratTable2 As Double = CDbl(lblGhgarpattiTotal.Text)
        Dim tmpKarachaDarTable3 As Double = 0
        ' The rounded accumulator gives the Gharpatti total before any pending-tax cap is applied.
        lblGhgarpattiTotal.Text = Math.Round(tmpKhalaJaminKarachiDar, 0)
        lblBhandwaliMulyTotal.Text = CDbl(tmpWebArogyaKarTipJamin)

        ' Four water rates are read from the water_ID=1 row. cmbWaterConnection index 0 to 3 picks
        ' one of them; any other index, such as −1 with nothing selected, gives 0. cbNoTax zeroes
        ' both labels.
        Dim tmpElectricityNormal As Double = CDbl(CheckFieldData("tblWaterTax", "Water_NormalTax", "Where water_ID=1"))
        Dim tmpElectricitySpecial As Double = CDbl(CheckFieldData("tblWaterTax", "Water_SpecialTax", "Where water_ID=1"))
        Dim tmpElectricityVyavasayik As Double = CDbl(CheckFieldData("tblWaterTax", "Water_VyavsayikTax", "Where water_ID=1"))
        Dim tmpElectricityKarashparta As Double = CDbl(CheckFieldData("tblWaterTax", "Water_KarasPatrNasleliImaratTax", "Where water_ID=1"))

        Dim tmpPaniPatti As Double = 0
        If cbNoTax.Checked = True Then
            lblPaniPatti.Text = 0
            lblPanipattiTotal.Text = 0
        Else
            If cmbWaterConnection.SelectedIndex = 0 Then
                lblPaniPatti.Text = tmpElectricityNormal
            ElseIf cmbWaterConnection.SelectedIndex = 1 Then
                lblPaniPatti.Text = tmpElectricitySpecial
            ElseIf cmbWaterConnection.SelectedIndex = 2 Then
                lblPaniPatti.Text = tmpElectricityVyavasayik
            ElseIf cmbWaterConnection.SelectedIndex = 3 Then
                lblPaniPatti.Text = tmpElectricityKarashparta
            Else
                lblPaniPatti.Text = tmpPaniPatti
            End If
        End If
        'Ghar Diwa Arogya Kar Aakarni Chi Nond Basavat Ahe
        Dim tmpGharDiwaIndex As String = GharDiwaIndex
        Dim tmpGharDiwaAreaSqMeter As Double = 0

        'tmpGharDiwaIndex=1 tar Faqta Imarat
        'tmpGharDiwaIndex=0 tar Faqt Kharch Ghaha 1+2 Table Dile ahet
        If (GharDiwaIndex) = 0 Then

            If ComboBox1.SelectedIndex = 0 Then
                tmpGharDiwaAreaSqMeter = txtTotalArea.Text
            ElseIf ComboBox1.SelectedIndex = 1 Then
                tmpGharDiwaAreaSqMeter = CDbl(txtTotalArea.Text) * Sqr
            End If
        ElseIf (GharDiwaIndex) = 1 Then
            tmpGharDiwaAreaSqMeter = (CDbl(lblBuildingRateSqMeter.Text) + CDbl(lblConstructionRateSqMeter.Text)) * Sqr
        End If

        ' Twelve figures come from the id=1 row: four charges for each of three area bands.
        Dim tmpElectricity1To300 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Elect", " where id=1"))
        Dim tmpElectrcity301To700 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Elect", " where id=1"))
        Dim tmpElectricityAbove700 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Elect", " where id=1"))

        Dim tmpHealth1To300 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Health", " where id=1"))
        Dim tmpHealth301To700 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Health", " where id=1"))
        Dim tmpHealthAbove700 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Health", " where id=1"))

        Dim tmpSafai1To300 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Safai", " where id=1"))
        Dim tmpSafai301To700 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Safai", " where id=1"))
        Dim tmpSafaiAbove700 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Safai", " where id=1"))

        Dim tmpLatrin1To300 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Latrin", " where id=1"))
        Dim tmpLatrin301To700 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Latrin", " where id=1"))
        Dim tmpLatrinAbove700 As Double = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Latrin", " where id=1"))

        Dim tmpGharDiwaAreaSqMeterTmp As Double = tmpGharDiwaAreaSqMeter
        Dim tmpToilet As Double = 0
        Dim tmpSafaiKar As Double = 0
        ' The bands are 1 to 300 inclusive, above 300 up to 700, and above 700. Anything below 1,
        ' including 0 and fractions such as 0.5, goes to the final Else. For example, exactly 300
        ' uses the first band and exactly 700 the second.
        If tmpGharDiwaAreaSqMeterTmp >= 1 And tmpGharDiwaAreaSqMeterTmp <= 300 Then
            'Calculate Aarogya Latrin Tax
            If cbNoTax.Checked = True Then
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            Else
                ' When khj is False, the Diwabatti and Arogya charges apply. When khj is True,
                ' they apply only if DiwaArogyaOnKhaliJaga is 0; otherwise they are zero.
                If khj = False Then
                    lblDiwabatti.Text = tmpElectricity1To300
                    lblArogyakar.Text = tmpHealth1To300
                Else

                    If DiwaArogyaOnKhaliJaga = 0 Then
                        lblDiwabatti.Text = tmpElectricity1To300
                        lblArogyakar.Text = tmpHealth1To300
                    Else
                        lblDiwabatti.Text = 0
                        lblArogyakar.Text = 0
                    End If

                End If

            End If
            ' Safai and toilet charges depend only on their own checkboxes; cbNoTax and khj do not
            ' affect them.
            If cbSafaiKar.Checked = True Then
                tmpSafaiKar = tmpSafai1To300
            Else
                tmpSafaiKar = 0
            End If

            If cbToiletKar.Checked = True Then
                tmpToilet = tmpLatrin1To300
            Else
                tmpToilet = 0
            End If


        ElseIf tmpGharDiwaAreaSqMeterTmp > 300 And tmpGharDiwaAreaSqMeterTmp <= 700 Then
            If cbNoTax.Checked = True Then
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            Else

                If khj = False Then
                    lblDiwabatti.Text = tmpElectrcity301To700
                    lblArogyakar.Text = tmpHealth301To700
                Else

                    If DiwaArogyaOnKhaliJaga = 0 Then
                        lblDiwabatti.Text = tmpElectrcity301To700
                        lblArogyakar.Text = tmpHealth301To700
                    Else
                        lblDiwabatti.Text = 0
                        lblArogyakar.Text = 0
                    End If

                End If

            End If
            If cbSafaiKar.Checked = True Then
                tmpSafaiKar = tmpSafai301To700
            Else
                tmpSafaiKar = 0
            End If

            If cbToiletKar.Checked = True Then
                tmpToilet = tmpLatrin301To700
            Else
                tmpToilet = 0
            End If

        ElseIf tmpGharDiwaAreaSqMeterTmp > 700 Then

            If cbNoTax.Checked = True Then
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            Else

                If khj = False Then
                    lblDiwabatti.Text = tmpElectricityAbove700
                    lblArogyakar.Text = tmpHealthAbove700
                Else

                    If DiwaArogyaOnKhaliJaga = 0 Then
                        lblDiwabatti.Text = tmpElectricityAbove700
                        lblArogyakar.Text = tmpHealthAbove700
                    ElseIf DiwaArogyaOnKhaliJaga = 1 Then
                        lblDiwabatti.Text = 0
                        lblArogyakar.Text = 0
                    End If

                End If

            End If

            If cbSafaiKar.Checked = True Then
                tmpSafaiKar = tmpSafaiAbove700
            Else
                tmpSafaiKar = 0
            End If

            If cbToiletKar.Checked = True Then
                tmpToilet = tmpLatrinAbove700
            Else
                tmpToilet = 0
            End If

        Else
            ' Below 1, Diwabatti and Arogya are always 0. The checked Safai and toilet charges
            ' still use the 1–300 rates.
            If cbNoTax.Checked = True Then
                lblDiwabatti.Text = 0
                lblArogyakar.Text = 0
            Else

                If khj = False Then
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
            If cbSafaiKar.Checked = True Then
                tmpSafaiKar = tmpSafai1To300
            Else
                tmpSafaiKar = 0
            End If

            If cbToiletKar.Checked = True Then
                tmpToilet = tmpLatrin1To300
            Else
                tmpToilet = 0
            End If

        End If


        ' Each charge is entered as a single line, so its total label simply copies it.
        lblSafaiKar.Text = tmpSafaiKar
        lblSafaiKarTotal.Text = tmpSafaiKar
        lblToilet.Text = tmpToilet
        lblToiletTotal.Text = tmpToilet

        lblPanipattiTotal.Text = lblPaniPatti.Text
        lblDiwabattiTotal.Text = lblDiwabatti.Text
        lblArogyakarTotal.Text = lblArogyakar.Text
        ' Empty labels are set to 0 so the CDbl calls in the sum below do not fail on blank text.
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
        ' For example, 150 + 100 + 50 + 300 + 0 + 0 gives 600.00.
        lblTotal.Text = FormatNumber(CDbl(lblGhgarpattiTotal.Text) + CDbl(lblDiwabattiTotal.Text) + CDbl(lblArogyakarTotal.Text) + CDbl(lblPanipattiTotal.Text) + CDbl(lblSafaiKarTotal.Text) + CDbl(lblToiletTotal.Text), 2)
        lblTotalTotal.Text = FormatNumber(lblTotal.Text, 2)
        ' The second scan sets isGharPatrakVar1 if any item is the marker literal. Exit For stops
        ' a later non-marker item from clearing it again.
        Dim tmpTotalAreaGharPatrak = "[kkyh tkxk"
        Dim isGharPatrakVar1 As Boolean = False
        For ik = 0 To lstConstructionType1.Items.Count - 1
            If lstConstructionType1.Items(ik) = "[kkyh tkxk" Then
                isGharPatrakVar1 = True
                Exit For
            Else
                isGharPatrakVar1 = False
            End If
        Next

        ' When remaining land is positive and no row carries the marker literal, that literal is
        ' prepended as a line of the description label. When remaining land is zero or less, an
        ' empty leading line is prepended instead.
        Dim tmpGharPatrakArea As Double = CDbl(lblJaminSqMeter.Text)
        Dim tmpGarPatrakAreaSqm As Double = 0
        If tmpGharPatrakArea > tmpGarPatrakAreaSqm Then
            If isGharPatrakVar1 = True Then
                lblMalmattaVarnan.Text = lblMalmattaVarnan.Text
            Else
                lblMalmattaVarnan.Text = tmpTotalAreaGharPatrak + vbCrLf + lblMalmattaVarnan.Text
            End If

        Else
            lblMalmattaVarnan.Text = vbCrLf + lblMalmattaVarnan.Text
        End If


        ' A nonzero pending tax sets a cap of pending × 1.3. The cap replaces the computed total
        ' only when it is smaller. For example, pending 100 gives a cap of 130, so a computed 200
        ' becomes 130, while a computed 120 stays. With zero pending tax, the rounded accumulator
        ' is written again.
        tmpBhandwaliMulyaImaratTable2 = CDbl(lblGhgarpattiTotal.Text)
        If CDbl(txtPendingTax.Text) = 0 Then
            lblGhgarpattiTotal.Text = Math.Round(tmpKhalaJaminKarachiDar, 0)
        Else
            tmpKarachaDarTable3 = CDbl(txtPendingTax.Text) * 1.3

            If tmpKarachaDarTable3 < tmpBhandwaliMulyaImaratTable2 Then
                lblGhgarpattiTotal.Text = tmpKarachaDarTable3
            End If


        End If


        ' The totals are recomputed after the cap so that lblTotal and lblTotalTotal include it.
        lblTotal.Text = FormatNumber(CDbl(lblGhgarpattiTotal.Text) + CDbl(lblDiwabattiTotal.Text) + CDbl(lblArogyakarTotal.Text) + CDbl(lblPanipattiTotal.Text) + CDbl(lblSafaiKarTotal.Text) + CDbl(lblToiletTotal.Text), 2)

        lblTotalTotal.Text = FormatNumber(lblTotal.Text, 2)
    End Sub

End Class
