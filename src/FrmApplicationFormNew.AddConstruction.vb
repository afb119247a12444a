' Builds a list of construction rows on the application form and stores them in tblConstDetails.
' Each add validates the construction type, the two sides and the year. It then computes a value
' from side1 × side2 and rates looked up by construction type, applies the percentage from
' checkAndSetGhasaraRate and a multiplier chosen by cmbBharank, and appends one item to each of
' nineteen parallel list boxes. Those list boxes are the shared state: SaveDataFromComboToDB walks
' them by index and writes one row per index, and ClearAllCombosAndLists empties all nineteen
' together, so they must always hold the same item count. The form fields tmpKhaliJaminAmt and
' FormulaNumber carry values from the value step to the percentage step.
Imports System.Data.Sql
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data
Imports CrystalDecisions.Shared
Imports CrystalDecisions
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nested If/Else checks stop at the first empty input, show a critical message and focus that
    ''' control, so a click that fails a check returns before any list is touched.
    ''' </summary>
    Private Sub btnAddItems_Click(sender As Object, e As EventArgs)
        Dim majla_percent As Double = 0.0
        ' Or evaluates both sides, and SelectedIndex -1 also catches typed text that matches no
        ' item in the combo.
        If cmbConstructionType.Text = "" Or cmbConstructionType.SelectedIndex = -1 Then
            MsgBox("कृपया बांधकामाच प्रकार निवडा !", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
            cmbConstructionType.Focus()
        Else
            If txtConstructionTypeSide1.Text = "" Then
                MsgBox("कृपया बांधकामाची लांबी व रुंदी टाका!", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
                txtConstructionTypeSide1.Focus()
            Else
                If txtConstructionTypeSide2.Text = "" Then
                    MsgBox("कृपया बांधकामाची लांबी व रुंदी टाका!", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
                    txtConstructionTypeSide2.Focus()
                Else

                    ' An empty year defaults to the current calendar year before the year check
                    ' and before the year count further down uses it.
                    If txtConYear.Text = "" Then txtConYear.Text = Year(Date.Now)
                    If txtConYear.Text = "" Then
                        MsgBox("कृपया बांधकामाचे वर्ष टाका!", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
                        txtConYear.Focus()
                    Else
                        ' An empty cmbMajla or cmbBharank is only set to its first item and the
                        ' click ends there; the row is added on a later click, once both show
                        ' text.
                        If cmbMajla.Text = "" Then
                            cmbMajla.SelectedIndex = 0
                        Else
                            If (cmbBharank.Text = "") Then
                                cmbBharank.SelectedIndex = 0
                            Else


                                Dim CType_Uses As Integer = 0
                                ' CheckFieldData reads Rate_Type for the row whose
                                ' Rate_PropertyDescription equals the selected text; doubling each
                                ' single quote keeps a description containing ' inside the SQL
                                ' string literal. Rate_Type 10 selects the branch below that uses
                                ' the tmp_khalijaga amount at cmbMajla index 0, and it also sets
                                ' khj.
                                CType_Uses = CheckFieldData("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription='" & cmbConstructionType.Text.Replace("'", "''") & "'")
                                If CType_Uses = "10" Then
                                    khj = True
                                End If
                                ' CDbl raises InvalidCastException when txtKhaliJagaDar is empty
                                ' or not numeric, and this happens before any list gets an item.
                                Dim tmp_khalijaga As Double = CDbl(txtKhaliJagaDar.Text)
                                ' From here the side texts are multiplied as numbers, so they must
                                ' be numeric. They are checked before these four Adds, so a bad
                                ' side adds nothing to any list.
                                If Not IsNumeric(txtConstructionTypeSide1.Text) OrElse Not IsNumeric(txtConstructionTypeSide2.Text) Then
                                    MsgBox("कृपया बांधकामाची लांबी व रुंदी टाका!", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
                                    txtConstructionTypeSide1.Focus()
                                    Exit Sub
                                End If
                                ' These four lists and the fifteen appended further down must stay
                                ' index-aligned, because SaveDataFromComboToDB reads item i from
                                ' each one for the same database row.
                                lstConstructionType1.Items.Add(cmbConstructionType.Text)
                                lsttmpConstType.Items.Add(cmbConstructionType.Text)
                                lstConstructionTypeSide1.Items.Add(txtConstructionTypeSide1.Text)
                                lstConstructionTypeSide2.Items.Add(txtConstructionTypeSide2.Text)
                                Dim Rate1 As Double
                                Rate1 = CheckKaracheDar1(cmbConstructionType.Text, False)

                                Dim NewParBharank As Double
                                Dim ConRateWithKhali As Double
                                ' ConRateWithKhali, from the True lookup, is the rate that
                                ' multiplies the area in every value formula below, and the same
                                ' lookup is stored per row in lstRAte.
                                ConRateWithKhali = CheckKaracheDar1(cmbConstructionType.Text, True)
                                ' cmbMajla index 0 uses the tmp_khalijaga amounts and
                                ' FormulaNumber; any other index uses area times rate alone,
                                ' rounded to a whole number.
                                If cmbMajla.SelectedIndex = 0 Then
                                    If CType_Uses = 10 Then
                                        Dim tmpKhaliJamin As Double = 0
                                        If ComboBox1.SelectedIndex = 0 Then
                                            ' When ComboBox1 is at index 0, the product of the
                                            ' sides is divided by 10.76391041670972 before any
                                            ' rate is applied; otherwise the product is used as it
                                            ' is. Example: sides 20 and 30 give 600, and 600 /
                                            ' 10.76391041670972 ≈ 55.7418; with tmp_khalijaga 100
                                            ' that is ≈ 5574.18.
                                            tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (tmp_khalijaga)
                                            NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (ConRateWithKhali) + tmpKhaliJamin

                                        Else
                                            tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (tmp_khalijaga)
                                            NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (ConRateWithKhali) + tmpKhaliJamin

                                        End If
                                        NewParBharank = NewParBharank
                                        ' tmpKhaliJaminAmt is a form field, so the percentage step
                                        ' further down can take this amount out before applying
                                        ' the percentage and add it back afterwards.
                                        tmpKhaliJaminAmt = tmpKhaliJamin
                                        NewParBharank = tmpKhaliJamin

                                    Else
                                        Dim tmpKhaliJamin As Double = 0
                                        If ComboBox1.SelectedIndex = 0 Then
                                            ' FormulaNumber 0 adds the tmp_khalijaga amount into
                                            ' NewParBharank, while 1 keeps it out and only records
                                            ' it in tmpKhaliJaminAmt; any other value leaves both
                                            ' at 0. Example with area ≈ 55.7418, rate 1000 and
                                            ' tmp_khalijaga 100: formula 0 gives ≈ 55741.82 +
                                            ' 5574.18 = 61316.00, and formula 1 gives ≈ 55741.82.
                                            If FormulaNumber = 0 Then
                                                tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (tmp_khalijaga)
                                                NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (ConRateWithKhali) + tmpKhaliJamin

                                            ElseIf FormulaNumber = 1 Then
                                                tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (tmp_khalijaga)
                                                NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * ConRateWithKhali

                                            End If

                                        Else
                                            If FormulaNumber = 0 Then
                                                tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (tmp_khalijaga)
                                                NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (ConRateWithKhali) + tmpKhaliJamin
                                            ElseIf FormulaNumber = 1 Then
                                                tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (tmp_khalijaga)
                                                NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (ConRateWithKhali)

                                            End If
                                        End If
                                        NewParBharank = NewParBharank
                                        tmpKhaliJaminAmt = tmpKhaliJamin
                                    End If

                                Else
                                    If ComboBox1.SelectedIndex = 0 Then
                                        ' This branch leaves tmpKhaliJaminAmt at whatever the last
                                        ' cmbMajla index 0 row set; the percentage step for other
                                        ' indexes never reads it.
                                        NewParBharank = ((txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (ConRateWithKhali))

                                    Else
                                        NewParBharank = ((txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (ConRateWithKhali))
                                    End If
                                    ' Math.Round with no mode uses banker's rounding: 55741.824
                                    ' becomes 55742, and an exact half such as 2.5 becomes 2.
                                    NewParBharank = Math.Round(NewParBharank, 0)
                                End If

                                ' The cmbBharank index picks the multiplier that is stored per row
                                ' and applied after the percentage: index 0 gives 1.0, 1 gives
                                ' 1.2, 2 gives 1.25, and any other index gives 1.0.
                                If cmbBharank.SelectedIndex = 0 Then
                                    majla_percent = 1.0
                                ElseIf cmbBharank.SelectedIndex = 1 Then
                                    majla_percent = 1.2
                                ElseIf cmbBharank.SelectedIndex = 2 Then
                                    majla_percent = 1.25
                                Else
                                    majla_percent = 1.0
                                End If

                                lstTmpBharank.Items.Add(majla_percent)
                                lstBhMulya.Items.Add(NewParBharank)
                                lstConstructionTypeCatagery.Items.Add(txtConstructionTypeCatagery.Text)
                                lstConYear.Items.Add(txtConYear.Text)
                                lstMajla.Items.Add(cmbMajla.Text)
                                lstBharank.Items.Add(cmbBharank.Text)
                                lstMajlaType.Items.Add(cmbMajla.Text)
                                ' Stores the gap in years between tmpcuryr and the entered year;
                                ' Abs keeps the count positive when the entered year is the later
                                ' one.
                                lstConstTotalYear.Items.Add(Math.Abs(tmpcuryr - txtConYear.Text))
                                lstMajlaIndex.Items.Add(cmbMajla.SelectedIndex)
                                lstConstID.Items.Add(cmbConstructionType.SelectedIndex)
                                ' The rate and percentage lookups are stored per row, so the saved
                                ' row carries the rates and the percentage that were current when
                                ' it was added.
                                lstkarachedar1.Items.Add(CheckKaracheDar1(cmbConstructionType.Text, False))
                                lstRAte.Items.Add(CheckKaracheDar1(cmbConstructionType.Text, True))
                                lstGhasaraRate.Items.Add(checkAndSetGhasaraRate(cmbConstructionType.Text, 0))
                                lstTmpMalmattaVarnanTIP.Items.Add(txtMalmattaVarnanTip.Text.Trim)
                                Beep()
                                Dim ParMulyaGhasara As Double = 0, tmp_ghasarapercentage As Double
                                tmp_ghasarapercentage = checkAndSetGhasaraRate(cmbConstructionType.Text, 0)

                                ' With FormulaNumber 0 at cmbMajla index 0, the percentage applies
                                ' only to the part of NewParBharank above tmpKhaliJaminAmt, and
                                ' that amount is then added back unchanged. Example: 61316.00 with
                                ' 5574.18 and 80% gives 55741.82 × 0.8 + 5574.18 ≈ 50167.64.
                                ' FormulaNumber 1, and every other majla index, applies the
                                ' percentage to the whole value, and any other FormulaNumber
                                ' leaves 0.
                                If cmbMajla.SelectedIndex = 0 Then
                                    If FormulaNumber = 0 Then
                                        ParMulyaGhasara = (NewParBharank - tmpKhaliJaminAmt) * tmp_ghasarapercentage / 100
                                        ParMulyaGhasara = ParMulyaGhasara
                                        ParMulyaGhasara += tmpKhaliJaminAmt

                                    ElseIf FormulaNumber = 1 Then
                                        ParMulyaGhasara = (NewParBharank) * tmp_ghasarapercentage / 100
                                        ParMulyaGhasara = ParMulyaGhasara

                                    End If

                                Else
                                    ParMulyaGhasara = (NewParBharank) * tmp_ghasarapercentage / 100

                                End If

                                ' The cmbBharank multiplier applies last, for example 50167.64 ×
                                ' 1.2 = 60201.168, which is stored rounded to 2 decimals as
                                ' 60201.17.
                                ParMulyaGhasara *= (majla_percent)


                                lstBhMulyaAfterGhasara.Items.Add(Math.Round(ParMulyaGhasara, 2))

                                ' Only the years of the first two rows are shown, in the two year
                                ' boxes; once a third row exists, both boxes are emptied.
                                If lstConYear.Items.Count = 1 Then
                                    txtConstructionYear.Text = lstConYear.Items(0)
                                ElseIf lstConYear.Items.Count = 2 Then

                                    txtConstructionYear.Text = lstConYear.Items(0)
                                    txtConstructionYear1.Text = lstConYear.Items(1)
                                Else
                                    txtConstructionYear.Text = ""
                                    txtConstructionYear1.Text = ""

                                End If

                                ' After a row is added, focus moves on to cmbWaterConnection for
                                ' the next field.
                                cmbWaterConnection.Focus()
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same checks, value formulas and nineteen list appends as btnAddItems_Click. Here
    ''' the side texts go straight into the arithmetic, where Visual Basic converts them to Double.
    ''' </summary>
    Sub BtnAdditems2023()
        Dim majla_percent As Double = 0.0
        If cmbConstructionType.Text = "" Or cmbConstructionType.SelectedIndex = -1 Then
            MsgBox("कृपया बांधकामाच प्रकार निवडा !", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
            cmbConstructionType.Focus()
        Else
            If txtConstructionTypeSide1.Text = "" Then
                MsgBox("कृपया बांधकामाची लांबी व रुंदी टाका!", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
                txtConstructionTypeSide1.Focus()
            Else
                If txtConstructionTypeSide2.Text = "" Then
                    MsgBox("कृपया बांधकामाची लांबी व रुंदी टाका!", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
                    txtConstructionTypeSide2.Focus()
                Else

                    ' As in the click handler, an empty year takes the current calendar year.
                    If txtConYear.Text = "" Then txtConYear.Text = Year(Date.Now)
                    If txtConYear.Text = "" Then
                        MsgBox("कृपया बांधकामाचे वर्ष टाका!", MsgBoxStyle.Critical, "इ ग्रामसेवक प्रणाली")
                        txtConYear.Focus()
                    Else
                        ' An empty cmbMajla or cmbBharank is set to its first item and ends this
                        ' call without adding a row.
                        If cmbMajla.Text = "" Then
                            cmbMajla.SelectedIndex = 0
                        Else
                            If (cmbBharank.Text = "") Then
                                cmbBharank.SelectedIndex = 0
                            Else
                                Dim CType_Uses As Integer = 0
                                ' The Rate_Type lookup doubles single quotes so the description
                                ' stays one SQL literal; a type of 10 picks the tmp_khalijaga
                                ' branch at cmbMajla index 0.
                                CType_Uses = CheckFieldData("tblConstructionRate", "Rate_Type", " where Rate_PropertyDescription='" & cmbConstructionType.Text.Replace("'", "''") & "'")
                                If CType_Uses = "10" Then
                                    khj = True
                                End If

                                Dim tmp_khalijaga As Double = CDbl(txtKhaliJagaDar.Text)
                                ' From here on, all nineteen lists receive one item each, keeping
                                ' the same index alignment that SaveDataFromComboToDB relies on.
                                lstConstructionType1.Items.Add(cmbConstructionType.Text)
                                lsttmpConstType.Items.Add(cmbConstructionType.Text)
                                lstConstructionTypeSide1.Items.Add(txtConstructionTypeSide1.Text)
                                lstConstructionTypeSide2.Items.Add(txtConstructionTypeSide2.Text)
                                Dim Rate1 As Double
                                Rate1 = CheckKaracheDar1(cmbConstructionType.Text, False)

                                Dim NewParBharank As Double
                                Dim ConRateWithKhali As Double
                                ConRateWithKhali = CheckKaracheDar1(cmbConstructionType.Text, True)
                                ' The branches match btnAddItems_Click: ComboBox1 index 0 divides
                                ' the side product by 10.76391041670972, and FormulaNumber decides
                                ' whether the tmp_khalijaga amount is part of NewParBharank.
                                If cmbMajla.SelectedIndex = 0 Then
                                    If CType_Uses = 10 Then
                                        Dim tmpKhaliJamin As Double = 0
                                        If ComboBox1.SelectedIndex = 0 Then
                                            tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (tmp_khalijaga)
                                            NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (ConRateWithKhali) + tmpKhaliJamin

                                        Else
                                            tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (tmp_khalijaga)
                                            NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (ConRateWithKhali) + tmpKhaliJamin

                                        End If
                                        NewParBharank = NewParBharank
                                        tmpKhaliJaminAmt = tmpKhaliJamin
                                        NewParBharank = tmpKhaliJamin

                                    Else
                                        Dim tmpKhaliJamin As Double = 0
                                        If ComboBox1.SelectedIndex = 0 Then
                                            If FormulaNumber = 0 Then
                                                tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (tmp_khalijaga)
                                                NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (ConRateWithKhali) + tmpKhaliJamin

                                            ElseIf FormulaNumber = 1 Then
                                                tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (tmp_khalijaga)
                                                NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * ConRateWithKhali

                                            End If

                                        Else
                                            If FormulaNumber = 0 Then
                                                tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (tmp_khalijaga)
                                                NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (ConRateWithKhali) + tmpKhaliJamin
                                            ElseIf FormulaNumber = 1 Then
                                                tmpKhaliJamin = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (tmp_khalijaga)
                                                NewParBharank = (txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (ConRateWithKhali)

                                            End If
                                        End If
                                        NewParBharank = NewParBharank
                                        tmpKhaliJaminAmt = tmpKhaliJamin
                                    End If

                                Else
                                    If ComboBox1.SelectedIndex = 0 Then
                                        NewParBharank = ((txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) / 10.76391041670972 * (ConRateWithKhali))

                                    Else
                                        NewParBharank = ((txtConstructionTypeSide1.Text) * (txtConstructionTypeSide2.Text) * (ConRateWithKhali))
                                    End If
                                    NewParBharank = Math.Round(NewParBharank, 0)
                                End If

                                ' Index 0, 1 and 2 map to 1.0, 1.2 and 1.25, and any other index
                                ' falls back to 1.0.
                                If cmbBharank.SelectedIndex = 0 Then
                                    majla_percent = 1.0
                                ElseIf cmbBharank.SelectedIndex = 1 Then
                                    majla_percent = 1.2
                                ElseIf cmbBharank.SelectedIndex = 2 Then
                                    majla_percent = 1.25
                                Else
                                    majla_percent = 1.0
                                End If

                                lstTmpBharank.Items.Add(majla_percent)
                                lstBhMulya.Items.Add(NewParBharank)
                                lstConstructionTypeCatagery.Items.Add(txtConstructionTypeCatagery.Text)
                                lstConYear.Items.Add(txtConYear.Text)
                                lstMajla.Items.Add(cmbMajla.Text)
                                lstBharank.Items.Add(cmbBharank.Text)
                                lstMajlaType.Items.Add(cmbMajla.Text)
                                lstConstTotalYear.Items.Add(Math.Abs(tmpcuryr - txtConYear.Text))
                                lstMajlaIndex.Items.Add(cmbMajla.SelectedIndex)
                                lstConstID.Items.Add(cmbConstructionType.SelectedIndex)
                                lstkarachedar1.Items.Add(CheckKaracheDar1(cmbConstructionType.Text, False))
                                lstRAte.Items.Add(CheckKaracheDar1(cmbConstructionType.Text, True))
                                lstGhasaraRate.Items.Add(checkAndSetGhasaraRate(cmbConstructionType.Text, 0))
                                lstTmpMalmattaVarnanTIP.Items.Add(txtMalmattaVarnanTip.Text.Trim)
                                Beep()
                                Dim ParMulyaGhasara As Double = 0, tmp_ghasarapercentage As Double
                                tmp_ghasarapercentage = checkAndSetGhasaraRate(cmbConstructionType.Text, 0)

                                ' The tmpKhaliJaminAmt amount is taken out before the percentage
                                ' and added back only for FormulaNumber 0 at cmbMajla index 0.
                                If cmbMajla.SelectedIndex = 0 Then
                                    If FormulaNumber = 0 Then
                                        ParMulyaGhasara = (NewParBharank - tmpKhaliJaminAmt) * tmp_ghasarapercentage / 100
                                        ParMulyaGhasara = ParMulyaGhasara
                                        ParMulyaGhasara += tmpKhaliJaminAmt

                                    ElseIf FormulaNumber = 1 Then
                                        ParMulyaGhasara = (NewParBharank) * tmp_ghasarapercentage / 100
                                        ParMulyaGhasara = ParMulyaGhasara

                                    End If

                                Else
                                    ParMulyaGhasara = (NewParBharank) * tmp_ghasarapercentage / 100

                                End If

                                ParMulyaGhasara *= (majla_percent)


                                lstBhMulyaAfterGhasara.Items.Add(Math.Round(ParMulyaGhasara, 2))

                                ' Only the first two row years fill the year boxes; three or more
                                ' rows empty both boxes.
                                If lstConYear.Items.Count = 1 Then
                                    txtConstructionYear.Text = lstConYear.Items(0)
                                ElseIf lstConYear.Items.Count = 2 Then

                                    txtConstructionYear.Text = lstConYear.Items(0)
                                    txtConstructionYear1.Text = lstConYear.Items(1)
                                Else
                                    txtConstructionYear.Text = ""
                                    txtConstructionYear1.Text = ""

                                End If

                                cmbWaterConnection.Focus()
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Looks up by Rate_ID = combo index + 1, so combo item 0 reads Rate_ID 1; this only matches
    ''' when Rate_ID values follow the combo order with no gaps. False reads Rate_ConstructionRate
    ''' and True reads Rate_Kimat.
    ''' </summary>
    Private Function CheckKaracheDar(ConstructionID As Integer, Rate As Boolean) As String
        Dim tmp As String = ""
        If Rate = False Then
            Return CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", " where Rate_ID=" & (ConstructionID + 1) & "")
        Else
            Return CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_ID=" & (ConstructionID + 1) & "")
        End If
    End Function

    ''' <summary>
    ''' DeleteConstDetails runs first, then one insert runs per index of lstConstructionType1,
    ''' reading every other list at the same index; a shorter list raises
    ''' ArgumentOutOfRangeException partway through the loop. AppID, AppName and C_ID come from
    ''' txtSrNo, txtNAme and lblCode, so they are the same on every row.
    ''' </summary>
    Private Sub SaveDataFromComboToDB(UpdateMode As Boolean)

        UpdateMode = False
        Me.Cursor = Cursors.WaitCursor
        Dim szQuery As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim AppName As String = txtNAme.Text
        Dim szTempConstList As String = ""
        DeleteConstDetails()
        ' The connection is closed before the loop because each iteration calls ConnectToDatabase
        ' and then closes cnn after its own insert.
        If cnn.State = ConnectionState.Open Then cnn.Close()
        Try
        For i = 0 To lstConstructionType1.Items.Count - 1
            szTempConstList = lstConstructionType1.Items(i)
            szQuery = "Insert into tblConstDetails(Const_Type,Const_Side1,Const_Side2,Const_ConstYear,Const_Majla,Const_Bharank,Const_AppID,Const_AppName,Const_TempConstTotalYEar,Const_KaracheDar,Const_Rate,Const_GhasaraRate,Const_MajlaType,Const_ConstID,Const_TmpConstType,Const_MajlaIndex,Const_BhMulya,Const_BhMulyaAfterGhasara,Const_ConstTypeCatagery,Const_BharankRate,C_ID,Const_MalmattaVarnanTIP)values(@tmpConstType,@Side1,@Side2,@ConstYear,@Majla,@Bharank,@AppID,@AppName,@TotalYear,@KaracheDar,@Rate,@GhasaraRate,@MajlaType,@ConstID,@TmpConstType2,@MajlaIndex,@BhMulya,@BhMulyaAfterGhasara,@Catagery,@BharankRate,@CID,@MalmattaVarnanTIP)"

            ConnectToDatabase()
            cmd = New OleDbCommand(szQuery, cnn)
            ' OleDb binds parameters by position, not by name, so the order of these Adds must
            ' match the column order in the VALUES list.
            cmd.Parameters.Add(New OleDb.OleDbParameter("@tmpConstType", szTempConstList))
            cmd.Parameters.AddWithValue("@Side1", lstConstructionTypeSide1.Items(i))
            cmd.Parameters.AddWithValue("@Side2", lstConstructionTypeSide2.Items(i))
            cmd.Parameters.AddWithValue("@ConstYear", lstConYear.Items(i))
            cmd.Parameters.AddWithValue("@Majla", lstMajla.Items(i))
            cmd.Parameters.AddWithValue("@Bharank", lstBharank.Items(i))
            cmd.Parameters.AddWithValue("@AppID", txtSrNo.Text)
            cmd.Parameters.Add(New OleDb.OleDbParameter("@AppName", AppName))
            cmd.Parameters.AddWithValue("@TotalYear", lstConstTotalYear.Items(i))
            cmd.Parameters.AddWithValue("@KaracheDar", lstkarachedar1.Items(i))
            cmd.Parameters.AddWithValue("@Rate", lstRAte.Items(i))
            cmd.Parameters.AddWithValue("@GhasaraRate", lstGhasaraRate.Items(i))
            cmd.Parameters.AddWithValue("@MajlaType", lstMajlaType.Items(i))
            cmd.Parameters.AddWithValue("@ConstID", lstConstID.Items(i))
            cmd.Parameters.AddWithValue("@TmpConstType2", lsttmpConstType.Items(i))
            cmd.Parameters.AddWithValue("@MajlaIndex", lstMajlaIndex.Items(i))
            cmd.Parameters.AddWithValue("@BhMulya", lstBhMulya.Items(i))
            cmd.Parameters.AddWithValue("@BhMulyaAfterGhasara", lstBhMulyaAfterGhasara.Items(i))
            cmd.Parameters.AddWithValue("@Catagery", lstConstructionTypeCatagery.Items(i))
            cmd.Parameters.AddWithValue("@BharankRate", lstTmpBharank.Items(i))
            cmd.Parameters.AddWithValue("@CID", lblCode.Text)
            cmd.Parameters.AddWithValue("@MalmattaVarnanTIP", lstTmpMalmattaVarnanTIP.Items(i))
            ' Each row is its own command. If one insert fails, the rows already written stay in
            ' the table.
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            If cnn.State = ConnectionState.Open Then cnn.Close()
        Next
        Finally
        ' The Finally block restores the arrow cursor and calls DisconnectDatabase even when an
        ' insert throws.
        If cmd IsNot Nothing Then cmd.Dispose()
        Me.Cursor = Cursors.Arrow
        DisconnectDatabase()
        End Try

    End Sub

    ''' <summary>
    ''' Colours the combo while it has focus, to show where the next key goes.
    ''' </summary>
    Private Sub cmbBharank_Enter(sender As Object, e As EventArgs) Handles cmbBharank.Enter
        cmbBharank.BackColor = Color.LightYellow
        cmbBharank.ForeColor = Color.DarkBlue
    End Sub

    ''' <summary>
    ''' Pressing Enter in cmbBharank, the last input of a row, triggers the add through
    ''' btnAddItemsImg_Click, so a row can be added from the keyboard.
    ''' </summary>
    Private Sub cmbBharank_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbBharank.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnAddItemsImg_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Empties all nineteen row lists together, plus tmpConstTypeMixed, so the next rows start at
    ''' index 0 in every list. It also resets cmbGharkul to its first item and empties
    ''' txtMalmattaVarnanTip.
    ''' </summary>
    Private Sub ClearAllCombosAndLists()
        cmbGharkul.SelectedIndex = 0
        lstMajla.Items.Clear()
        lstBharank.Items.Clear()
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        lstConYear.Items.Clear()
        lstMajla.Items.Clear()
        lstMajlaIndex.Items.Clear()
        lstMajlaType.Items.Clear()
        lstConstTotalYear.Items.Clear()
        lstkarachedar1.Items.Clear()
        lstRAte.Items.Clear()
        lstGhasaraRate.Items.Clear()
        lstMajlaType.Items.Clear()
        lstConstID.Items.Clear()
        lsttmpConstType.Items.Clear()
        tmpConstTypeMixed.Items.Clear()
        lstBhMulya.Items.Clear()
        lstBhMulyaAfterGhasara.Items.Clear()
        lstTmpBharank.Items.Clear()
        lstTmpMalmattaVarnanTIP.Items.Clear()
        lstConstructionTypeCatagery.Items.Clear()

        txtMalmattaVarnanTip.Text = ""

    End Sub
End Class
