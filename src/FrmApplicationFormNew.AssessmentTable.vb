' Fills the on-screen assessment table from the form's entry controls and works out the tax totals
' shown in it. BuildTable copies year and area entries into row labels, picks a water tax from the
' water-connection choice, and looks up a square-foot rate for each construction type and each
' upper floor. It multiplies side A by side B by that rate into per-row home-tax labels, then adds
' up areas and taxes. Label text is the working state: later steps parse numbers back out of
' labels filled earlier, so the order of steps matters. The two helper calls near the end must run
' before the sums that read their labels.
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every row from scratch on each call, so it can be run again after any entry
    ''' changes; rows a branch does not touch keep their earlier text.
    ''' </summary>
    Private Sub BuildTable()
        Dim tmpSqftF4Varb As Double = 0

        'Here is row 1
        lblPlotSide1.Text = txtConstructionYear.Text
        lblPlotSide2.Text = txtConstructionTotalYear.Text
        lblPlotSide3.Text = txtConstructionArea1.Text
        lblPlotSide4.Text = txtConstructionArea2.Text

        'Here is row 5 
        lblSpecialWaterTax1.Text = "0"
        lblNormalWaterTax1.Text = "0"

        Dim tmpQ As String = Nothing
        Dim tmpWater As Double = 0
        ' Index 0 takes the special rate and index 1 the normal rate. Any other index, including
        ' -1 when nothing is selected, leaves both at 0. For example, index 1 with a stored normal
        ' tax of 60 gives a water gross of 0 + 60 = 60.
        If cmbWaterConnection.SelectedIndex = 0 Then
            lblSpecialWaterTax1.Text = CheckFieldData("tblWaterTax", "Water_SpecialTax", "")
        ElseIf cmbWaterConnection.SelectedIndex = 1 Then
            lblNormalWaterTax1.Text = CheckFieldData("tblWaterTax", "Water_NormalTax", "")
        Else
            lblNormalWaterTax1.Text = 0
        End If
        lblWaterTaxGross.Text = CDbl(lblSpecialWaterTax1.Text) + CDbl(lblNormalWaterTax1.Text)

        Dim tmpVar As Integer = 0

        ' The first entry in lstConstructionType1 that matches one of the two texts decides the
        ' Rate_ID used for both upper-floor rates below; with no match it stays 0.
        For vloop As Integer = 0 To lstConstructionType1.Items.Count - 1
            If lstConstructionType1.Items(vloop).ToString = "iRFkj] bZV] feVVh] fVui=s dk ?kj" Then
                tmpVar = 2
                Exit For
            ElseIf lstConstructionType1.Items(vloop).ToString = "vkj lh-lh- ¼u;h LyWcdk ?kj½" Then
                tmpVar = 5
                Exit For
            Else
                tmpVar = 0
            End If
        Next

        ' A floor row is filled only when both sides are entered. If just one side is filled,
        ' neither branch runs and the row keeps its previous labels.
        If txtFirstFloorSide1.Text <> "" And txtFirstFloorSide2.Text <> "" Then
            lblConstructionAreaSideA4.Text = txtFirstFloorSide1.Text
            lblConstructionAreaSideB4.Text = txtFirstFloorSide2.Text

            ' Two zero sides blank the caption to a single space. That space is the marker that
            ' later forces this floor's rate to 0.
            If txtFirstFloorSide1.Text = "0" And txtFirstFloorSide2.Text = "0" Then
                lblFirstFloor.Text = " "
            Else
                lblFirstFloor.Text = Label29.Text
            End If

            ' The Rate_ID chosen by the loop above is the only key, so the first and second floors
            ' always get the same looked-up rate. An empty lookup result becomes "0".
            tmpQ = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", "where Rate_ID=" & tmpVar & "")
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate4.Text = "0"
            Else
                If lblFirstFloor.Text = " " Then
                    lblConstructionAreaSQFTRate4.Text = "0"
                Else
                    lblConstructionAreaSQFTRate4.Text = tmpQ
                End If
            End If
            tmpQ = Nothing
            ' cbNoTax is applied after the lookup, so it overrides whatever rate was found.
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate4.Text = 0
            End If
        ElseIf txtFirstFloorSide1.Text = "" And txtFirstFloorSide2.Text = "" Then
            lblConstructionAreaSideA4.Text = "0"
            lblConstructionAreaSideB4.Text = "0"
            lblFirstFloor.Text = ""
        End If
        ' The second floor follows the same rules as the first floor, including the shared Rate_ID
        ' and the single-space marker.
        If txtSecondFloorSide1.Text <> "" And txtSecondFloorSide2.Text <> "" Then
            lblConstructionAreaSideA5.Text = txtSecondFloorSide1.Text
            lblConstructionAreaSideB5.Text = txtSecondFloorSide2.Text

            If txtSecondFloorSide1.Text = "0" And txtSecondFloorSide2.Text = "0" Then
                lblSecondFloor.Text = " "
            Else
                lblSecondFloor.Text = Label19.Text
            End If

            tmpQ = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", "where Rate_ID=" & tmpVar & "")
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate5.Text = "0"
            Else
                If lblSecondFloor.Text = " " Then
                    lblConstructionAreaSQFTRate5.Text = "0"
                Else
                    lblConstructionAreaSQFTRate5.Text = tmpQ
                End If
            End If
            tmpQ = Nothing
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate5.Text = 0
            End If
        ElseIf txtSecondFloorSide1.Text = "" And txtSecondFloorSide2.Text = "" Then
            lblConstructionAreaSideA5.Text = "0"
            lblConstructionAreaSideB5.Text = "0"
            lblSecondFloor.Text = ""
        End If

        ' The branch is chosen by how many construction types are listed, from one to three. With
        ' none or more than three, rows 1 to 3 are not refreshed. lstConstructionTypeSide1 and
        ' lstConstructionTypeSide2 are read at the same indexes, so each must hold at least as
        ' many items as lstConstructionType1.
        If lstConstructionType1.Items.Count = 1 Then
            'Here is row no 3
            lblConstructionType1.Text = lstConstructionType1.Items(0).ToString
            ' The description is passed as a separate value next to the where clause instead of
            ' being joined into the SQL text.
            tmpQ = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@VarValues", lblConstructionType1.Text, Nothing)
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate1.Text = "0"
            Else
                lblConstructionAreaSQFTRate1.Text = tmpQ
            End If
            tmpQ = Nothing
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate1.Text = 0
            End If

            lblConstructionAreaSideA1.Text = lstConstructionTypeSide1.Items(0).ToString
            lblConstructionAreaSideB1.Text = lstConstructionTypeSide2.Items(0).ToString

            tmpQ = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar", lblConstructionType1.Text, Nothing)
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate1.Text = "0"
            Else
                lblConstructionAreaSQFTRate1.Text = tmpQ
            End If

            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate1.Text = 0
            End If

            tmpQ = Nothing
            ' Row 2's rate is looked up from lblConstructionType2, which this one-type branch does
            ' not set. It therefore uses whatever that label already holds.
            tmpQ = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar", lblConstructionType2.Text, Nothing)
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate2.Text = "0"
            Else
                lblConstructionAreaSQFTRate2.Text = tmpQ
            End If

            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate2.Text = 0
            End If

            tmpQ = Nothing
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate2.Text = 0
            End If
            ' Each home tax is side A × side B × rate. For example, sides 20 and 30 at a rate of
            ' 2.5 give 20 × 30 × 2.5 = 1500. Rows 4 and 5 are the upper floors filled above.
            lblHomeTax1.Text = CDbl(lblConstructionAreaSideA1.Text) * CDbl(lblConstructionAreaSideB1.Text) * CDbl(lblConstructionAreaSQFTRate1.Text)
            lblHomeTax4.Text = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text) * CDbl(lblConstructionAreaSQFTRate4.Text)
            lblHomeTax5.Text = CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text) * CDbl(lblConstructionAreaSQFTRate5.Text)
            ' With the single-space marker set, row 5's tax is written as "0" directly.
            If lblSecondFloor.Text = " " Then
                lblHomeTax5.Text = "0"
            End If
        ElseIf lstConstructionType1.Items.Count = 2 Then
            'Here is row no 3
            lblConstructionType1.Text = lstConstructionType1.Items(0).ToString
            lblConstructionType2.Text = lstConstructionType1.Items(1).ToString

            tmpQ = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar1", lblConstructionType1.Text, Nothing)
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate1.Text = "0"
            Else
                lblConstructionAreaSQFTRate1.Text = tmpQ
            End If
            tmpQ = Nothing

            tmpQ = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar1", lblConstructionType2.Text, Nothing)
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate2.Text = "0"
            Else
                lblConstructionAreaSQFTRate2.Text = tmpQ
            End If
            tmpQ = Nothing

            lblConstructionAreaSideA1.Text = lstConstructionTypeSide1.Items(0).ToString
            lblConstructionAreaSideB1.Text = lstConstructionTypeSide2.Items(0).ToString
            lblConstructionAreaSideA2.Text = lstConstructionTypeSide1.Items(1).ToString
            lblConstructionAreaSideB2.Text = lstConstructionTypeSide2.Items(1).ToString
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate1.Text = 0
                lblConstructionAreaSQFTRate2.Text = 0
            End If
            ' Two types fill rows 1 and 2 from list items 0 and 1. For example, 20×30 at rate 2
            ' plus 10×10 at rate 3 gives 1200 and 300.
            lblHomeTax1.Text = CDbl(lblConstructionAreaSideA1.Text) * CDbl(lblConstructionAreaSideB1.Text) * CDbl(lblConstructionAreaSQFTRate1.Text)
            lblHomeTax2.Text = CDbl(lblConstructionAreaSideA2.Text) * CDbl(lblConstructionAreaSideB2.Text) * CDbl(lblConstructionAreaSQFTRate2.Text)
            lblHomeTax4.Text = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text) * CDbl(lblConstructionAreaSQFTRate4.Text)
            lblHomeTax5.Text = CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text) * CDbl(lblConstructionAreaSQFTRate5.Text)
        ElseIf lstConstructionType1.Items.Count = 3 Then
            'Here is row no 3
            lblConstructionType1.Text = lstConstructionType1.Items(0).ToString
            lblConstructionType2.Text = lstConstructionType1.Items(1).ToString
            lblConstructionType3.Text = lstConstructionType1.Items(2).ToString

            tmpQ = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@VarTmp1", lblConstructionType1.Text, Nothing)
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate1.Text = "0"
            Else
                lblConstructionAreaSQFTRate1.Text = tmpQ
            End If
            tmpQ = Nothing

            tmpQ = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@TmpVar1", lblConstructionType2.Text, Nothing)
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate2.Text = "0"
            Else
                lblConstructionAreaSQFTRate2.Text = tmpQ
            End If
            tmpQ = Nothing

            tmpQ = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@TmpVar1", lblConstructionType3.Text, Nothing)
            If tmpQ = "" Then
                lblConstructionAreaSQFTRate3.Text = "0"
            Else
                lblConstructionAreaSQFTRate3.Text = tmpQ
            End If
            tmpQ = Nothing
            ' In this branch cbNoTax zeroes all three type rates before the sides are copied in,
            ' so every product below uses a zero rate.
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate1.Text = 0
                lblConstructionAreaSQFTRate2.Text = 0
                lblConstructionAreaSQFTRate3.Text = 0
            End If

            lblConstructionAreaSideA1.Text = lstConstructionTypeSide1.Items(0).ToString
            lblConstructionAreaSideB1.Text = lstConstructionTypeSide2.Items(0).ToString
            lblConstructionAreaSideA2.Text = lstConstructionTypeSide1.Items(1).ToString
            lblConstructionAreaSideB2.Text = lstConstructionTypeSide2.Items(1).ToString
            lblConstructionAreaSideA3.Text = lstConstructionTypeSide1.Items(2).ToString
            lblConstructionAreaSideB3.Text = lstConstructionTypeSide2.Items(2).ToString


            ' Here each product runs only when its side A label is non-blank. A row with blank
            ' side A keeps its earlier home-tax text.
            If lblConstructionAreaSideA1.Text <> "" Then
                lblHomeTax1.Text = CDbl(lblConstructionAreaSideA1.Text) * CDbl(lblConstructionAreaSideB1.Text) * CDbl(lblConstructionAreaSQFTRate1.Text)
            End If
            If lblConstructionAreaSideA2.Text <> "" Then
                lblHomeTax2.Text = CDbl(lblConstructionAreaSideA2.Text) * CDbl(lblConstructionAreaSideB2.Text) * CDbl(lblConstructionAreaSQFTRate2.Text)
            End If
            If lblConstructionAreaSideA3.Text <> "" Then
                lblHomeTax3.Text = CDbl(lblConstructionAreaSideA3.Text) * CDbl(lblConstructionAreaSideB3.Text) * CDbl(lblConstructionAreaSQFTRate3.Text)
            End If
            If lblConstructionAreaSideA4.Text <> "" Then
                lblHomeTax4.Text = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text) * CDbl(lblConstructionAreaSQFTRate4.Text)
            End If
            If lblConstructionAreaSideA5.Text <> "" Then
                lblHomeTax5.Text = CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text) * CDbl(lblConstructionAreaSQFTRate5.Text)
            End If
        End If

        Dim A1 As Double = 0
        Dim A2 As Double = 0
        Dim A3 As Double = 0
        Dim A4 As Double = 0
        Dim A5 As Double = 0
        Dim bhumi As Double = 0

        ' Gross construction area is the sum of side A × side B over the five rows. Blank side A
        ' counts as 0 for rows 1 to 4. For example, rows of 600 and 400 with the rest empty give
        ' 1000.
        If lblConstructionAreaSideA1.Text <> "" Then
            A1 = CDbl(lblConstructionAreaSideA1.Text) * CDbl(lblConstructionAreaSideB1.Text)
        End If
        If lblConstructionAreaSideA2.Text <> "" Then
            A2 = CDbl(lblConstructionAreaSideA2.Text) * CDbl(lblConstructionAreaSideB2.Text)
        End If
        If lblConstructionAreaSideA3.Text <> "" Then
            A3 = CDbl(lblConstructionAreaSideA3.Text) * CDbl(lblConstructionAreaSideB3.Text)
        End If
        If lblConstructionAreaSideA4.Text <> "" Then
            A4 = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text)
        End If
        ' Row 5 has no blank check. It relies on the second-floor block above having set both
        ' sides, either to the entered text or to "0".
        A5 = CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text)
        lblConstructionAreaGross.Text = A1 + A2 + A3 + A4 + A5

        ' Total plot area is the product of the two plot side labels, which this method does not
        ' fill.
        lblTotalPlotAreaGross.Text = CDbl(lblTotalPlotAreaSideA1.Text) * CDbl(lblTotalPlotAreaSideb1.Text)
        calculateEmptyPloatAreaAndSetRates()

        lblBhumiTax1.Text = CDbl(lblEmptyPlotAreaSQFT1.Text) * CDbl(lblEmptyPlotSQFTRate1.Text)
        ' The five home taxes and three land-tax labels are added together. Only lblBhumiTax1 is
        ' computed here, so the other two must already hold numbers.
        lblGruhAndBhumiTaxGross.Text = CDbl(lblHomeTax1.Text) + CDbl(lblHomeTax2.Text) + CDbl(lblHomeTax3.Text) + CDbl(lblHomeTax4.Text) + CDbl(lblHomeTax5.Text) + CDbl(lblBhumiTax1.Text) + CDbl(lblBhumiTax2.Text) + CDbl(lblBhumiTax3.Text)

        CalculateElectAndHealthTax()

        ' The grand total is house-and-land gross + electricity + health + water. For example,
        ' 2700 + 100 + 50 + 60 gives 2910, which is copied unchanged to the gross total label.
        lblTotalTax1.Text = CDbl(lblGruhAndBhumiTaxGross.Text) + CDbl(lblElectricityTaxGross.Text) + CDbl(lblHealthTaxGross.Text) + CDbl(lblWaterTaxGross.Text)
        lblTotalTaxGross.Text = lblTotalTax1.Text
    End Sub


    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged

    End Sub

End Class
