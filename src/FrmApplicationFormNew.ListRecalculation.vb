' Keeps a set of parallel list boxes that describe the construction rows of an application, and
' derives a value for each row. SetManoraDetails, run by Button9, appends one row taken from the
' entry controls and fills its derived columns with placeholder values. AddDataToListRuntime later
' clears the derived lists and rebuilds them for every row. The rebuild uses the input lists, rate
' lookups in tblConstructionRate, and the fields FormulaNumber, tmpcuryr and tmpKhaliJaminAmt.
' Index i ties all the lists together, so every input list must hold at least as many items as
' lstConstructionType1.
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

#Region "New Section Code"
    ''' <summary>
    ''' For each row, the value is built in three steps: area times rate (plus an amount from
    ''' txtKhaliJagaDar in some branches), then a percentage from checkAndSetGhasaraRate1, then a
    ''' multiplier picked from lstBharank.
    ''' </summary>
    Private Sub AddDataToListRuntime()
        lstConstTotalYear.Items.Clear()
        lstkarachedar1.Items.Clear()
        lstRAte.Items.Clear()
        lstGhasaraRate.Items.Clear()
        lsttmpConstType.Items.Clear()
        tmpConstTypeMixed.Items.Clear()
        lstBhMulya.Items.Clear()
        lstBhMulyaAfterGhasara.Items.Clear()
        lstTmpBharank.Items.Clear()
        lstConstructionTypeCatagery.Items.Clear()
        lstBhMulya.Items.Clear()
        Try
        ' Each pass reads row i from the type, side, lstMajlaIndex, lstBharank and lstConYear
        ' lists. A missing item, or side or txtKhaliJagaDar text that CDbl cannot convert, throws
        ' and stops the remaining rows.
        For i = 0 To lstConstructionType1.Items.Count - 1
            Dim tempConstTypeCatagery As String = ""
            ' The category is the Rate_Type column for this description; the same query is
            ' repeated to fill tmpConstID.
            tempConstTypeCatagery = CheckFieldDataWithVar("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription=@tmpVar1", lstConstructionType1.Items(i), Nothing)

            Dim tmpTotalBhMulya As Double = 0
            Dim tmpTotalBhMulya1 As Double = 0
            Dim ParamKhaliJaminAmt As Double = CDbl(txtKhaliJagaDar.Text)
            lsttmpConstType.Items.Add(lstConstructionType1.Items.Item(i))

            ' False reads Rate_ConstructionRate and True reads Rate_Kimat; only the True value,
            ' tmpKTypeRate1, enters the calculation below.
            Dim tmpKTypeRate As Double = CheckKaracheDar1(lstConstructionType1.Items.Item(i), False)
            Dim tmpKTypeRate1 As Double = CheckKaracheDar1(lstConstructionType1.Items.Item(i), True)
            Dim tmpConstID As Integer = 0
            tmpConstID = CheckFieldDataWithVar("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription=@tmpVar1", lstConstructionType1.Items.Item(i), Nothing)

            'Here is Cheking Farmula for Construction Cost How to Calculate
            If lstMajlaIndex.Items.Item(i) = 0 Then 'Manora accotding Manora calculation

                ' When the type is 10, tmpTotalBhMulya is replaced by the txtKhaliJagaDar amount
                ' alone. With FormulaNumber 0, the later subtraction then gives zero, so the row's
                ' final value is just that amount times the multiplier.
                If tmpConstID = 10 Then ' For Chatla Jamin 
                    Dim tmpKhaliJAmina As Double = 0
                    If ComboBox1.SelectedIndex = 0 Then
                        ' ComboBox1 index 0 divides the side product by 10.76391041670972. For
                        ' example, sides 20 and 30 give 600 / 10.7639 ≈ 55.74, and a
                        ' txtKhaliJagaDar value of 100 makes this about 5574.
                        tmpKhaliJAmina = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i)) / 10.76391041670972) * ParamKhaliJaminAmt
                        tmpTotalBhMulya = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i)) / 10.76391041670972) * tmpKTypeRate1 + tmpKhaliJAmina
                    Else
                        tmpKhaliJAmina = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i))) * ParamKhaliJaminAmt
                        tmpTotalBhMulya = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i))) * tmpKTypeRate1 + tmpKhaliJAmina
                    End If
                    tmpTotalBhMulya1 = tmpTotalBhMulya 'new code
                    tmpKhaliJaminAmt = tmpKhaliJAmina
                    tmpTotalBhMulya = tmpKhaliJAmina
                Else
                    Dim tmpKhaliJAmina As Double = 0
                    If ComboBox1.SelectedIndex = 0 Then

                        ' FormulaNumber 0 adds the txtKhaliJagaDar amount into the total, while 1
                        ' leaves the total as area times rate. Any other value leaves both at
                        ' zero.
                        If FormulaNumber = 0 Then
                            tmpKhaliJAmina = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i)) / 10.76391041670972) * ParamKhaliJaminAmt
                            tmpTotalBhMulya = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i)) / 10.76391041670972) * tmpKTypeRate1 + tmpKhaliJAmina
                        ElseIf FormulaNumber = 1 Then
                            tmpKhaliJAmina = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i)) / 10.76391041670972) * ParamKhaliJaminAmt
                            tmpTotalBhMulya = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i)) / 10.76391041670972) * tmpKTypeRate1
                        End If
                    Else
                        If FormulaNumber = 0 Then
                            tmpKhaliJAmina = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i))) * ParamKhaliJaminAmt
                            tmpTotalBhMulya = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i))) * tmpKTypeRate1 + tmpKhaliJAmina
                        ElseIf FormulaNumber = 1 Then
                            tmpKhaliJAmina = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i))) * ParamKhaliJaminAmt
                            tmpTotalBhMulya = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i))) * tmpKTypeRate1
                        End If
                    End If
                    tmpTotalBhMulya1 = tmpTotalBhMulya 'new code
                    ' tmpKhaliJaminAmt is a class field, and the percentage step reads it again
                    ' further down.
                    tmpKhaliJaminAmt = tmpKhaliJAmina
                End If

            Else

                ' Rows with a non-zero lstMajlaIndex get no txtKhaliJagaDar amount: just area
                ' times Rate_Kimat, rounded to a whole number.
                If ComboBox1.SelectedIndex = 0 Then
                    tmpTotalBhMulya = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i)) / 10.76391041670972) * tmpKTypeRate1
                Else
                    tmpTotalBhMulya = (CDbl(lstConstructionTypeSide1.Items.Item(i)) * CDbl(lstConstructionTypeSide2.Items.Item(i))) * tmpKTypeRate1
                End If
                tmpTotalBhMulya = Math.Round(tmpTotalBhMulya, 0)
            End If

            ' The multiplier is chosen by the row's lstBharank text; any text other than the three
            ' listed labels gets 1.
            Dim tmpBharnkID As Double = 0
            If lstBharank.Items.Item(i) = "निवासी" Then
                tmpBharnkID = 1
            ElseIf lstBharank.Items.Item(i) = "औद्योगिक" Then
                tmpBharnkID = 1.2
            ElseIf lstBharank.Items.Item(i) = "वाणिज्य" Then
                tmpBharnkID = 1.25
            Else
                tmpBharnkID = 1
            End If
            lstTmpBharank.Items.Add(tmpBharnkID)
            ' lstBhMulya keeps the rounded value from before the percentage and the multiplier are
            ' applied.
            lstBhMulya.Items.Add(Math.Round(tmpTotalBhMulya, 0))
            lstConstructionTypeCatagery.Items.Add(tempConstTypeCatagery)
            lstConYear.Items.Item(i) = lstConYear.Items.Item(i)
            lstMajla.Items.Item(i) = lstMajla.Items.Item(i)
            lstBharank.Items.Item(i) = lstBharank.Items.Item(i)
            lstMajlaType.Items.Item(i) = lstMajla.Items.Item(i)

            ' Math.Abs makes the count of years positive whichever of tmpcuryr and the row's year
            ' is larger.
            lstConstTotalYear.Items.Add(Math.Abs(tmpcuryr - lstConYear.Items.Item(i)))
            lstkarachedar1.Items.Add(CheckKaracheDar1(lstConstructionType1.Items.Item(i), False))
            lstRAte.Items.Add(CheckKaracheDar1(lstConstructionType1.Items.Item(i), True))
            lstGhasaraRate.Items.Add(checkAndSetGhasaraRate1(lstConstructionType1.Items.Item(i), i))

            Beep()
            Dim tmpBhMulyaafterGhasaraRate As Double = 0
            ' This is the same percentage that was just added to lstGhasaraRate.
            Dim tmpGhsaraRate As Double = checkAndSetGhasaraRate1(lstConstructionType1.Items.Item(i), i)
            'modified for korochi rachana 
            If lstMajlaIndex.Items.Item(i) = 0 Then 'Manora accotding Manora calculation
                If FormulaNumber = 0 Then
                    ' Only the part above the txtKhaliJagaDar amount is scaled. For example, a
                    ' total of 10000, an amount of 4000 and a rate of 60 give 6000 × 60 / 100 =
                    ' 3600, plus 4000 = 7600.
                    tmpBhMulyaafterGhasaraRate = ((tmpTotalBhMulya - tmpKhaliJaminAmt) * tmpGhsaraRate / 100)
                    tmpBhMulyaafterGhasaraRate = tmpBhMulyaafterGhasaraRate
                    tmpBhMulyaafterGhasaraRate = tmpBhMulyaafterGhasaraRate + tmpKhaliJaminAmt
                ElseIf FormulaNumber = 1 Then
                    tmpBhMulyaafterGhasaraRate = (tmpTotalBhMulya * tmpGhsaraRate / 100)
                    tmpBhMulyaafterGhasaraRate = tmpBhMulyaafterGhasaraRate
                End If
            Else
                tmpBhMulyaafterGhasaraRate = (tmpTotalBhMulya * tmpGhsaraRate / 100)
            End If

            ' A multiplier of 1.25 would turn 7600 into 9500, which is then stored rounded to two
            ' decimals.
            tmpBhMulyaafterGhasaraRate = tmpBhMulyaafterGhasaraRate * tmpBharnkID
            lstBhMulyaAfterGhasara.Items.Add(Math.Round(tmpBhMulyaafterGhasaraRate, 2))
            ' The year boxes are filled only when there are one or two rows, and cleared
            ' otherwise; the result depends only on the count, so repeating it on each pass does
            ' not change it.
            If lstConYear.Items.Count = 1 Then
                txtConstructionYear.Text = lstConYear.Items.Item(0)
            ElseIf lstConYear.Items.Count = 2 Then
                txtConstructionYear.Text = lstConYear.Items.Item(0)
                txtConstructionYear1.Text = lstConYear.Items.Item(1)
            Else
                txtConstructionYear.Text = ""
                txtConstructionYear1.Text = ""
            End If
        Next
        Finally
        ' With no Catch block, an exception still reaches the caller, but the connection is closed
        ' first.
        DisconnectDatabase()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the column text as a String; a caller that assigns it to a Double converts it
    ''' implicitly and fails if the text is not numeric.
    ''' </summary>
    Private Function CheckKaracheDar1(ConstructionTyp As String, Rate As Boolean) As String
        Dim tmpKTyep As String = ""

        If Rate = False Then
            Return CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", " where Rate_PropertyDescription=@tmpVar1", ConstructionTyp, Nothing)
        Else
            Return CheckFieldDataWithVar("tblConstructionRate", "Rate_Kimat", " where Rate_PropertyDescription=@tmpVar1", ConstructionTyp, Nothing)
        End If

    End Function

    ''' <summary>
    ''' Fills the derived columns with placeholders until AddDataToListRuntime recomputes them: a
    ''' year count of 0, a percentage of 100, and the raw side product (20 × 30 gives 600) in both
    ''' value lists.
    ''' </summary>
    Private Sub SetManoraDetails()
        Dim tmpBhMulya As Double = CDbl(txtConstructionTypeSide1.Text) * CDbl(txtConstructionTypeSide2.Text)
        Dim tmpConYear As Integer = 0
        ' Rates here come from CheckKaracheDar, keyed by the selected index, whereas the rebuild
        ' uses CheckKaracheDar1, keyed by the type text.
        Dim tmpKaracheDar As Double = CheckKaracheDar(cmbConstructionType.SelectedIndex, False)
        Dim tmpKaracheDar1 As Double = CheckKaracheDar(cmbConstructionType.SelectedIndex, True)
        Dim tmpGhasaraRate As Double = 100

        lstConstructionType1.Items.Add(cmbConstructionType.Text)
        lstConstructionTypeSide1.Items.Add(txtConstructionTypeSide1.Text)
        lstConstructionTypeSide2.Items.Add(txtConstructionTypeSide2.Text)
        lstConYear.Items.Add(txtConYear.Text)
        lstMajla.Items.Add(cmbMajla.Text)
        lstBharank.Items.Add(cmbBharank.Text)
        lstConstructionTypeCatagery.Items.Add(txtConstructionTypeCatagery.Text)

        lstConstTotalYear.Items.Add(tmpConYear)
        lstkarachedar1.Items.Add(tmpKaracheDar)
        lstRAte.Items.Add(tmpKaracheDar1)
        lstGhasaraRate.Items.Add(tmpGhasaraRate)
        lstMajlaType.Items.Add(cmbMajla.Text)
        lstConstID.Items.Add(cmbConstructionType.SelectedIndex)
        lsttmpConstType.Items.Add(cmbConstructionType.Text)
        tmpConstTypeMixed.Items.Add(cmbConstructionType.Text)
        ' The rebuild reads lstMajlaIndex to choose its calculation branch for this row.
        lstMajlaIndex.Items.Add(cmbMajla.SelectedIndex) ' Add this for Recalculation Process

        lstBhMulya.Items.Add(tmpBhMulya)
        lstBhMulyaAfterGhasara.Items.Add(tmpBhMulya)

        ' Selected index 0, 1 or 2 gives a multiplier of 1, 1.2 or 1.25, and anything else gives
        ' 1.
        Dim tmpBharnkID As Double = 1
        If cmbBharank.SelectedIndex = 0 Then
            tmpBharnkID = 1
        ElseIf cmbBharank.SelectedIndex = 1 Then
            tmpBharnkID = 1.2
        ElseIf cmbBharank.SelectedIndex = 2 Then
            tmpBharnkID = 1.25
        Else
            tmpBharnkID = 1
        End If
        lstTmpBharank.Items.Add(tmpBharnkID)
    End Sub
#End Region
    ''' <summary>
    ''' Only appends the entered row; no recalculation runs here.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        SetManoraDetails()
    End Sub

End Class
