' Fills the assessment sheet labels from the form's entry controls and works out the tax figures
' printed on it. Values move from text boxes and list boxes into side, rate and tax labels. Rates
' come from tblWaterTax and tblConstructionRate through CheckFieldData and CheckFieldDataWithVar,
' and cbNoTax forces the construction rates to zero. The labels also hold the working figures,
' because later steps read their text back with CDbl, so the order of steps matters. The floor
' rows 4 and 5 and the water tax must be set before the construction-type branch and the gross
' sums read them. The grand total adds house and land, electricity, health and water gross tax.
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the sheet on each call from the current control values, so it can be run again
    ''' after any input changes; every label later read with CDbl must hold numeric text.
    ''' </summary>
    Private Sub BuildTablet()
        ' Year and area texts are copied as typed into the plot side labels, with no parsing.
        lblPlotSide1.Text = txtConstructionYear.Text
        lblPlotSide2.Text = txtConstructionTotalYear.Text
        lblPlotSide3.Text = txtConstructionArea1.Text
        lblPlotSide4.Text = txtConstructionArea2.Text
        ' Both water tax labels start at "0" so that the one the combo box does not pick adds
        ' nothing to lblWaterTaxGross; for example, index 1 with a normal tax of 120 gives 0 + 120
        ' = 120.
        lblSpecialWaterTax1.Text = "0"
        lblNormalWaterTax1.Text = "0"

        ' Index 0 picks the special tax and index 1 the normal tax; any other index, including -1
        ' when nothing is selected, leaves both at zero.
        If cmbWaterConnection.SelectedIndex = 0 Then
            ' The empty condition argument reads the column without a where clause, and the result
            ' must be numeric text because it is converted with CDbl below.
            lblSpecialWaterTax1.Text = CheckFieldData("tblWaterTax", "Water_SpecialTax", "")
        ElseIf cmbWaterConnection.SelectedIndex = 1 Then
            lblNormalWaterTax1.Text = CheckFieldData("tblWaterTax", "Water_NormalTax", "")
        Else
            lblNormalWaterTax1.Text = 0
        End If
        ' The Double sum is turned into label text by Visual Basic's implicit conversion.
        lblWaterTaxGross.Text = CDbl(lblSpecialWaterTax1.Text) + CDbl(lblNormalWaterTax1.Text)

        Dim intControlIndex As Integer
        Dim ControlNumber As Integer = 0

        ' The first item in the list that matches one of the two texts decides ControlNumber. It
        ' becomes 2 or 5 for that match, and stays 0 when no item matches.
        For intControlIndex = 0 To lstConstructionType1.Items.Count - 1
            If lstConstructionType1.Items(intControlIndex).ToString = "iRFkj] bZV] feVVh] fVui=s dk ?kj" Then
                ControlNumber = 2
                Exit For
            ElseIf lstConstructionType1.Items(intControlIndex).ToString = "vkj lh-lh- ¼u;h LyWcdk ?kj½" Then
                ControlNumber = 5
                Exit For
            Else
                ControlNumber = 0
            End If
        Next intControlIndex

        ' One scratch variable holds each rate lookup in turn and is reset to Nothing between
        ' lookups.
        Dim ConstRate As String = Nothing

        ' Row 4 is filled only when both first-floor sides have text; when just one is blank,
        ' neither branch runs and row 4 keeps its previous values.
        If txtFirstFloorSide1.Text <> "" And txtFirstFloorSide2.Text <> "" Then
            lblConstructionAreaSideA4.Text = txtFirstFloorSide1.Text
            lblConstructionAreaSideB4.Text = txtFirstFloorSide2.Text

            ' Both sides "0" means there is no first floor, and the single-space text is a marker
            ' that forces rate 4 to zero below; otherwise the floor caption is copied from
            ' Label29.
            If txtFirstFloorSide1.Text = "0" And txtFirstFloorSide2.Text = "0" Then
                Me.lblFirstFloor.Text = " "
            Else
                lblFirstFloor.Text = Label29.Text
            End If

            ' The rate row is chosen by Rate_ID = ControlNumber, which is concatenated into the
            ' clause, so a ControlNumber of 5 gives "where Rate_ID=5" and no match gives ID 0.
            ConstRate = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", "where Rate_ID=" & ControlNumber & "")
            ' An empty result means no rate row was found, and the rate shows "0".
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate4.Text = "0"
            Else
                If lblFirstFloor.Text = " " Then
                    Me.lblConstructionAreaSQFTRate4.Text = "0"
                Else
                    Me.lblConstructionAreaSQFTRate4.Text = ConstRate
                End If
            End If
            ConstRate = Nothing

            ' cbNoTax overrides the looked-up rate after the lookup, and the integer 0 is stored
            ' as the text "0".
            If Me.cbNoTax.Checked = True Then
                Me.lblConstructionAreaSQFTRate4.Text = 0
            End If
        ElseIf txtFirstFloorSide1.Text = "" And txtFirstFloorSide2.Text = "" Then
            lblConstructionAreaSideA4.Text = "0"
            lblConstructionAreaSideB4.Text = "0"
            lblFirstFloor.Text = ""
        End If

        ' The second floor fills row 5 by the same rules as the first floor, using Label19 as its
        ' caption.
        If txtSecondFloorSide1.Text <> "" And txtSecondFloorSide2.Text <> "" Then
            lblConstructionAreaSideA5.Text = txtSecondFloorSide1.Text
            lblConstructionAreaSideB5.Text = txtSecondFloorSide2.Text


            If txtSecondFloorSide1.Text = "0" And txtSecondFloorSide2.Text = "0" Then
                Me.lblSecondFloor.Text = " "
            Else
                lblSecondFloor.Text = Label19.Text
            End If


            ConstRate = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", "where Rate_ID=" & ControlNumber & "")
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate5.Text = "0"
            Else
                If lblSecondFloor.Text = " " Then
                    Me.lblConstructionAreaSQFTRate5.Text = "0"
                Else
                    Me.lblConstructionAreaSQFTRate5.Text = ConstRate
                End If
            End If
            ConstRate = Nothing

            If Me.cbNoTax.Checked = True Then
                Me.lblConstructionAreaSQFTRate5.Text = 0
            End If
        ElseIf txtSecondFloorSide1.Text = "" And txtSecondFloorSide2.Text = "" Then
            lblConstructionAreaSideA5.Text = "0"
            lblConstructionAreaSideB5.Text = "0"
            lblSecondFloor.Text = ""
        End If


        ' Zero, one, two or three construction types are handled. With any other count, no row is
        ' refilled and the home tax labels keep their earlier values.
        If lstConstructionType1.Items.Count = 1 Then
            ' With one type, rows 2 and 3 are cleared and their home tax is zero, so only rows 1,
            ' 4 and 5 feed the totals.
            lblConstructionType1.Text = lstConstructionType1.Items(0).ToString()
            lblConstructionType2.Text = ""
            lblConstructionType3.Text = ""
            lblConstructionAreaSideA2.Text = ""
            lblConstructionAreaSideB2.Text = ""
            lblConstructionAreaSideA3.Text = ""
            lblConstructionAreaSideB3.Text = ""
            lblHomeTax2.Text = "0"
            lblHomeTax3.Text = "0"

            ' The type description is passed as a parameter value named in the clause, not joined
            ' into the SQL text.
            ConstRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@VarValues", lblConstructionType1.Text, Nothing)
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate1.Text = "0"
            Else
                Me.lblConstructionAreaSQFTRate1.Text = ConstRate
            End If
            ConstRate = Nothing
            If Me.cbNoTax.Checked = True Then
                Me.lblConstructionAreaSQFTRate1.Text = 0
            End If

            ' The side lists are read at the same index as the type list, so each must hold at
            ' least as many items as lstConstructionType1, or Items(index) throws
            ' ArgumentOutOfRangeException.
            lblConstructionAreaSideA1.Text = lstConstructionTypeSide1.Items(0).ToString()
            lblConstructionAreaSideB1.Text = lstConstructionTypeSide2.Items(0).ToString()

            ConstRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar", lblConstructionType1.Text, Nothing)
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate1.Text = "0"
            Else
                Me.lblConstructionAreaSQFTRate1.Text = ConstRate
            End If
            If Me.cbNoTax.Checked = True Then
                Me.lblConstructionAreaSQFTRate1.Text = 0
            End If

            ConstRate = Nothing

            ConstRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar", lblConstructionType2.Text, Nothing)
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate2.Text = "0"
            Else
                Me.lblConstructionAreaSQFTRate2.Text = ConstRate
            End If
            If Me.cbNoTax.Checked = True Then
                Me.lblConstructionAreaSQFTRate2.Text = 0
            End If
            ConstRate = Nothing
            If Me.cbNoTax.Checked = True Then
                Me.lblConstructionAreaSQFTRate2.Text = 0
            End If
            ' Home tax for a row is side A × side B × rate per square foot; for example, 20 × 30 ×
            ' 5 gives 3000.
            lblHomeTax1.Text = CDbl(lblConstructionAreaSideA1.Text) * CDbl(lblConstructionAreaSideB1.Text) * CDbl(lblConstructionAreaSQFTRate1.Text)
            lblHomeTax4.Text = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text) * CDbl(lblConstructionAreaSQFTRate4.Text)
            lblHomeTax5.Text = CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text) * CDbl(lblConstructionAreaSQFTRate5.Text)
            ' The space marker means there is no second floor, so row 5 tax is set to "0" whatever
            ' its product was.
            If lblSecondFloor.Text = " " Then
                lblHomeTax5.Text = "0"
            End If

        ElseIf lstConstructionType1.Items.Count = 2 Then
            ' With two types, rows 1 and 2 come from the lists and row 3 is cleared with zero tax.
            lblConstructionType1.Text = lstConstructionType1.Items(0).ToString()
            lblConstructionType2.Text = lstConstructionType1.Items(1).ToString()
            lblConstructionType3.Text = ""
            lblConstructionAreaSideA3.Text = ""
            lblConstructionAreaSideB3.Text = ""
            lblHomeTax3.Text = "0"

            ConstRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar1", lblConstructionType1.Text, Nothing)
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate1.Text = "0"
            Else
                Me.lblConstructionAreaSQFTRate1.Text = ConstRate
            End If
            ConstRate = Nothing

            ConstRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar1", lblConstructionType2.Text, Nothing)
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate2.Text = "0"
            Else
                Me.lblConstructionAreaSQFTRate2.Text = ConstRate
            End If
            ConstRate = Nothing
            ' cbNoTax zeroes both rates after both lookups, before the tax products use them.
            If Me.cbNoTax.Checked = True Then
                Me.lblConstructionAreaSQFTRate1.Text = 0
                Me.lblConstructionAreaSQFTRate2.Text = 0
            End If

            lblConstructionAreaSideA1.Text = lstConstructionTypeSide1.Items(0).ToString()
            lblConstructionAreaSideB1.Text = lstConstructionTypeSide2.Items(0).ToString()

            lblConstructionAreaSideA2.Text = lstConstructionTypeSide1.Items(1).ToString()
            lblConstructionAreaSideB2.Text = lstConstructionTypeSide2.Items(1).ToString()

            lblHomeTax1.Text = CDbl(lblConstructionAreaSideA1.Text) * CDbl(lblConstructionAreaSideB1.Text) * CDbl(lblConstructionAreaSQFTRate1.Text)

            lblHomeTax2.Text = CDbl(lblConstructionAreaSideA2.Text) * CDbl(lblConstructionAreaSideB2.Text) * CDbl(lblConstructionAreaSQFTRate2.Text)

            lblHomeTax4.Text = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text) * CDbl(lblConstructionAreaSQFTRate4.Text)
            lblHomeTax5.Text = CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text) * CDbl(lblConstructionAreaSQFTRate5.Text)


        ElseIf lstConstructionType1.Items.Count = 3 Then
            ' With three types, rows 1 to 3 are each filled from the matching list position.
            lblConstructionType1.Text = lstConstructionType1.Items(0).ToString
            lblConstructionType2.Text = lstConstructionType1.Items(1).ToString()
            lblConstructionType3.Text = lstConstructionType1.Items(2).ToString()

            ConstRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@VarTmp1", lblConstructionType1.Text, Nothing)
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate1.Text = "0"
            Else
                Me.lblConstructionAreaSQFTRate1.Text = ConstRate
            End If
            ConstRate = Nothing

            ConstRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@TmpVar1", lblConstructionType2.Text, Nothing)
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate2.Text = "0"
            Else
                Me.lblConstructionAreaSQFTRate2.Text = ConstRate
            End If
            ConstRate = Nothing

            ConstRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@TmpVar1", lblConstructionType3.Text, Nothing)
            If ConstRate = "" Then
                Me.lblConstructionAreaSQFTRate3.Text = "0"
            Else
                Me.lblConstructionAreaSQFTRate3.Text = ConstRate
            End If
            ConstRate = Nothing

            If Me.cbNoTax.Checked = True Then
                Me.lblConstructionAreaSQFTRate1.Text = 0
                Me.lblConstructionAreaSQFTRate2.Text = 0
                Me.lblConstructionAreaSQFTRate3.Text = 0
            End If

            lblConstructionAreaSideA1.Text = lstConstructionTypeSide1.Items(0).ToString()
            lblConstructionAreaSideB1.Text = lstConstructionTypeSide2.Items(0).ToString()

            lblConstructionAreaSideA2.Text = lstConstructionTypeSide1.Items(1).ToString()
            lblConstructionAreaSideB2.Text = lstConstructionTypeSide2.Items(1).ToString()

            lblConstructionAreaSideA3.Text = lstConstructionTypeSide1.Items(2).ToString()
            lblConstructionAreaSideB3.Text = lstConstructionTypeSide2.Items(2).ToString()


            ' A row's tax is recomputed only when its side A text is not empty; otherwise that
            ' home tax label keeps its earlier value.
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
        ElseIf lstConstructionType1.Items.Count = 0 Then
            lblConstructionType1.Text = ""
            lblConstructionType2.Text = ""
            lblConstructionType3.Text = ""
            lblConstructionAreaSideA1.Text = ""
            lblConstructionAreaSideB1.Text = ""
            lblConstructionAreaSideA2.Text = ""
            lblConstructionAreaSideB2.Text = ""
            lblConstructionAreaSideA3.Text = ""
            lblConstructionAreaSideB3.Text = ""
            lblHomeTax1.Text = "0"
            lblHomeTax2.Text = "0"
            lblHomeTax3.Text = "0"
            lblHomeTax4.Text = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text) * CDbl(lblConstructionAreaSQFTRate4.Text)
            lblHomeTax5.Text = CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text) * CDbl(lblConstructionAreaSQFTRate5.Text)
        End If

        ' The gross construction area adds side A × side B for all five rows, and a row whose side
        ' A label is empty adds 0; for example, row 1 at 20 × 30 and row 4 at 20 × 30 with row 5
        ' at 0 × 0 give 1200.
        Dim ConstTotalArea1 As Double = 0
        Dim ConstTotalArea2 As Double = 0
        Dim ConstTotalArea3 As Double = 0
        Dim ConstTotalArea4 As Double = 0
        Dim ConstTotalArea5 As Double = 0

        If lblConstructionAreaSideA1.Text <> "" Then
            ConstTotalArea1 = CDbl(lblConstructionAreaSideA1.Text) * CDbl(lblConstructionAreaSideB1.Text)
        End If
        If lblConstructionAreaSideA2.Text <> "" Then
            ConstTotalArea2 = CDbl(lblConstructionAreaSideA2.Text) * CDbl(lblConstructionAreaSideB2.Text)
        End If
        If lblConstructionAreaSideA3.Text <> "" Then
            ConstTotalArea3 = CDbl(lblConstructionAreaSideA3.Text) * CDbl(lblConstructionAreaSideB3.Text)
        End If
        If lblConstructionAreaSideA4.Text <> "" Then
            ConstTotalArea4 = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text)
        End If

        ' Row 5 has no empty-text check, so its side labels must hold numeric text at this point.
        ConstTotalArea5 = CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text)

        lblConstructionAreaGross.Text = ConstTotalArea1 + ConstTotalArea2 + ConstTotalArea3 + ConstTotalArea4 + ConstTotalArea5

        ' Plot area is side A × side B from two labels this method does not set, read as they
        ' stand.
        lblTotalPlotAreaGross.Text = CDbl(lblTotalPlotAreaSideA1.Text) * CDbl(lblTotalPlotAreaSideb1.Text)


        ' The call comes before the empty plot area and rate labels are read, and land tax is
        ' their product; for example, 400 × 2 gives 800.
        Call calculateEmptyPloatAreaAndSetRates()
        lblBhumiTax1.Text = CDbl(lblEmptyPlotAreaSQFT1.Text) * CDbl(lblEmptyPlotSQFTRate1.Text)
        ' The house and land gross adds the five home tax rows and three land tax labels, and
        ' lblBhumiTax2 and lblBhumiTax3 are not set in this method.
        lblGruhAndBhumiTaxGross.Text = CDbl(lblHomeTax1.Text) _
       + CDbl(lblHomeTax2.Text) _
       + CDbl(lblHomeTax3.Text) _
        + CDbl(lblHomeTax4.Text) _
        + CDbl(lblHomeTax5.Text) _
        + CDbl(lblBhumiTax1.Text) _
        + CDbl(lblBhumiTax2.Text) _
        + CDbl(lblBhumiTax3.Text)

        ' The call sits after the house and land gross is set and before the total reads the
        ' electricity and health gross labels.
        CalculateElectAndHealthTax()

        ' The total adds house and land, electricity, health and water gross; for example, 3800 +
        ' 100 + 50 + 120 gives 4070.
        lblTotalTax1.Text = CDbl(lblGruhAndBhumiTaxGross.Text) _
            + CDbl(lblElectricityTaxGross.Text) _
            + CDbl(lblHealthTaxGross.Text) + CDbl(lblWaterTaxGross.Text)

        ' The gross total shows the same text as the single total row.
        lblTotalTaxGross.Text = lblTotalTax1.Text


    End Sub
End Class
