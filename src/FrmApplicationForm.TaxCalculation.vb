' Works out a property's tax on the form and shows the figures in labels. BuildTable copies the
' entered plot and floor sizes into summary labels and looks up per-square-foot rates through
' CheckFieldData and CheckFieldDataWithVar. It multiplies side A by side B by the rate for up to
' three construction-type rows and two floor rows, then sums the areas. It then calls
' calculateEmptyPloatAreaAndSetRates, which reads the gross construction and plot areas BuildTable
' has just written, and CalculateElectAndHealthTax, which picks a flat charge from the gross
' construction area. All intermediate values pass between the methods as label Text, and a checked
' cbNoTax forces every rate and charge to zero.
Imports System.Data.SqlClient
Imports ClosedXML.Excel
Imports System.IO
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class FrmApplicationForm
    Inherits System.Windows.Forms.Form

#Region "Tax Calculation Part"
    ''' <summary>
    ''' Rebuilds the whole tax table from the current inputs. The order matters: floor labels first,
    ''' then type rows, then areas, then the empty-plot rate, then the electricity and health
    ''' charges. Every label read through CDbl must hold numeric text by then, or the conversion
    ''' throws.
    ''' </summary>
    Private Sub BuildTable()
        'For Area
        Dim ConstructionAreaSide1 As Double = 0
        Dim ConstructionAreaSide2 As Double = 0
        Dim ConstructionAreaSide3 As Double = 0
        Dim ConstructionAreaSide4 As Double = 0
        Dim ConstructionAreaSide5 As Double = 0

        ' Reused for each rate lookup in turn and reset to Nothing between them, so an empty
        ' lookup result becomes a rate of "0".
        Dim ConstructionRate As String = Nothing
        'Copy values from Plot Side to lblPlotSide
        Me.lblPlotSide1.Text = Me.txtPlotSide1.Text
        Me.lblPlotSide2.Text = Me.txtPlotSide2.Text
        Me.lblPlotSide3.Text = Me.txtPlotSide3.Text
        Me.lblPlotSide4.Text = Me.txtPlotSide4.Text

        ' This code becomes the Rate_ID in both floor-rate lookups below, so both floors share one
        ' rate taken from the construction type list, not from the floor itself.
        Dim ConstructionString As Integer = 0
        ' The first item that matches one of the two texts decides the result, 2 or 5; with no
        ' match it stays 0.
        For iConstructionString As Integer = 0 To lstConstructionType1.Items.Count - 1
            If lstConstructionType1.Items.Item(iConstructionString).ToString = "iRFkj] bZV] feVVh] fVui=s dk ?kj" Then
                ConstructionString = 2
                Exit For
            End If
            If lstConstructionType1.Items.Item(iConstructionString).ToString = "vkj lh-lh- ¼u;h LyWcdk ?kj½" Then
                ConstructionString = 5
                Exit For
            Else
                ConstructionString = 0
            End If
        Next

        'Check Value of Floor 1
        If Not Me.txtFirstFloorSide1.Text = "" And Not Me.txtFirstFloorSide2.Text = "" Then
            ' Runs only when both first-floor sides are filled in. If just one is filled, neither
            ' branch runs and the floor labels keep whatever they held before.
            Me.lblConstructionAreaSideA4.Text = Me.txtFirstFloorSide1.Text
            Me.lblConstructionAreaSideB4.Text = Me.txtFirstFloorSide2.Text
            ' Two zero sides set the floor caption to a single space rather than "". That space is
            ' the marker the rate step checks to force a rate of 0.
            If Me.txtFirstFloorSide1.Text = "0" And Me.txtFirstFloorSide2.Text = "0" Then
                Me.lblFirstFloor.Text = " "
            Else
                Me.lblFirstFloor.Text = Me.Label29.Text
            End If

            ' An empty result from the Rate_ID lookup, or a floor marked with the space, gives a
            ' rate of "0". For example, sides 10 and 20 at rate 3 later give a floor tax of 10 ×
            ' 20 × 3 = 600.
            ConstructionRate = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", "where Rate_ID=" & ConstructionString & "")
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate4.Text = "0"
            Else
                If lblFirstFloor.Text = " " Then
                    lblConstructionAreaSQFTRate4.Text = "0"
                Else
                    lblConstructionAreaSQFTRate4.Text = ConstructionRate
                End If
            End If
            ConstructionRate = Nothing
            If cbNoTax.Checked = True Then
                ' Assigning the Integer 0 to Text stores "0". The no-tax check comes after the
                ' lookup, so it always wins.
                lblConstructionAreaSQFTRate4.Text = 0
            End If

        ElseIf Me.txtFirstFloorSide1.Text = "" And Me.txtFirstFloorSide2.Text = "" Then
            ' With both sides blank, the floor's sides become "0" so later CDbl products give 0.
            ' The caption becomes "", which differs from the single-space marker.
            Me.lblConstructionAreaSideA4.Text = "0"
            Me.lblConstructionAreaSideB4.Text = "0"
            Me.lblFirstFloor.Text = ""
        End If

        'Check Value of Floor 2
        If Not Me.txtSecondFloorSide1.Text = "" And Not Me.txtSecondFloorSide2.Text = "" Then
            ' Same handling as the first floor, applied to the second floor's labels and rate.
            Me.lblConstructionAreaSideA5.Text = Me.txtSecondFloorSide1.Text
            Me.lblConstructionAreaSideB5.Text = Me.txtSecondFloorSide2.Text
            If Me.txtSecondFloorSide1.Text = "0" And Me.txtSecondFloorSide2.Text = "0" Then
                Me.lblSecondFloor.Text = " "
            Else
                Me.lblSecondFloor.Text = Me.Label19.Text
            End If

            ConstructionRate = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", "where Rate_ID=" & ConstructionString & "")
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate5.Text = "0"
            Else
                If lblSecondFloor.Text = " " Then
                    lblConstructionAreaSQFTRate5.Text = "0"
                Else
                    lblConstructionAreaSQFTRate5.Text = ConstructionRate
                End If
            End If
            ConstructionRate = Nothing
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate5.Text = 0
            End If

        ElseIf Me.txtSecondFloorSide1.Text = "" And Me.txtSecondFloorSide2.Text = "" Then
            Me.lblConstructionAreaSideA5.Text = "0"
            Me.lblConstructionAreaSideB5.Text = "0"
            Me.lblSecondFloor.Text = ""

        End If

        ' lstConstructionTypeSide1 and lstConstructionTypeSide2 run parallel to
        ' lstConstructionType1 by index. Item(i) of each side list must exist for every type
        ' listed. With more than 3 types no branch runs, and the building tax labels keep
        ' their previous values.
        If Me.lstConstructionType1.Items.Count = 1 Then
            'सबसे पहले मकान का प्रकार देखें.
            Me.lblConstructionType1.Text = Me.lstConstructionType1.Items.Item(0).ToString

            'Me.lblConstructionType1.Text ka prakar check karo file me hai ya nahi
            ConstructionRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@VarValues", Me.lblConstructionType1.Text, Nothing)
            'check rate
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate1.Text = "0"
            Else
                lblConstructionAreaSQFTRate1.Text = ConstructionRate
            End If
            ConstructionRate = Nothing
            'if no tax
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate1.Text = 0
            End If

            ' With one type, row 1 takes index 0 of each side list. Rows 2 and 3 are blanked and
            ' their tax set to "0", so the gross sum counts only row 1 and the two floors.
            Me.lblConstructionAreaSideA1.Text = Me.lstConstructionTypeSide1.Items.Item(0).ToString
            Me.lblConstructionAreaSideB1.Text = Me.lstConstructionTypeSide2.Items.Item(0).ToString
            Me.lblConstructionAreaSideA2.Text = ""
            Me.lblConstructionAreaSideB2.Text = ""
            Me.lblConstructionAreaSideA3.Text = ""
            Me.lblConstructionAreaSideB3.Text = ""
            Me.lblHomeTax2.Text = "0"
            Me.lblHomeTax3.Text = "0"

            'Me.lblConstructionType1.Text ka prakar check karo file me hai ya nahi
            ConstructionRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar", Me.lblConstructionType1.Text, Nothing)
            'check rate
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate1.Text = "0"
            Else
                lblConstructionAreaSQFTRate1.Text = ConstructionRate
            End If
            'if no tax
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate1.Text = 0
            End If
            ConstructionRate = Nothing


            ConstructionRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar", Me.lblConstructionType2.Text, Nothing)
            'check rate
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate2.Text = "0"
            Else
                lblConstructionAreaSQFTRate2.Text = ConstructionRate
            End If
            'if no tax
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate2.Text = 0
            End If
            ConstructionRate = Nothing
            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate2.Text = 0
            End If


            ' Each tax is side A × side B × rate, converted back to text when stored. For example,
            ' 12 × 15 × 4 = 720.
            Me.lblHomeTax1.Text = CDbl(Me.lblConstructionAreaSideA1.Text) * CDbl(Me.lblConstructionAreaSideB1.Text) * CDbl(Me.lblConstructionAreaSQFTRate1.Text)
            Me.lblHomeTax4.Text = CDbl(Me.lblConstructionAreaSideA4.Text) * CDbl(Me.lblConstructionAreaSideB4.Text) * CDbl(Me.lblConstructionAreaSQFTRate4.Text)
            Me.lblHomeTax5.Text = CDbl(Me.lblConstructionAreaSideA5.Text) * CDbl(Me.lblConstructionAreaSideB5.Text) * CDbl(Me.lblConstructionAreaSQFTRate5.Text)
            ' A second floor marked with the space gets zero tax whatever its sides hold.
            If Me.lblSecondFloor.Text = " " Then
                Me.lblHomeTax5.Text = "0"
            End If


        ElseIf Me.lstConstructionType1.Items.Count = 2 Then

            Me.lblConstructionType1.Text = Me.lstConstructionType1.Items.Item(0).ToString
            Me.lblConstructionType2.Text = Me.lstConstructionType1.Items.Item(1).ToString

            'Me.lblConstructionType1.Text ka prakar check karo file me hai ya nahi
            ConstructionRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar1", Me.lblConstructionType1.Text, Nothing)
            'check rate
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate1.Text = "0"
            Else
                lblConstructionAreaSQFTRate1.Text = ConstructionRate
            End If
            ConstructionRate = Nothing

            ConstructionRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@tmpVar1", Me.lblConstructionType2.Text, Nothing)
            'check rate
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate2.Text = "0"
            Else
                lblConstructionAreaSQFTRate2.Text = ConstructionRate
            End If
            ConstructionRate = Nothing

            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate1.Text = 0
                lblConstructionAreaSQFTRate2.Text = 0
            End If

            ' With two types, only row 3 is cleared and zeroed. Rows 1 and 2 take indexes 0 and 1
            ' of the side lists.
            Me.lblConstructionAreaSideA3.Text = ""
            Me.lblConstructionAreaSideB3.Text = ""
            Me.lblHomeTax3.Text = "0"

            Me.lblConstructionAreaSideA1.Text = Me.lstConstructionTypeSide1.Items.Item(0).ToString
            Me.lblConstructionAreaSideB1.Text = Me.lstConstructionTypeSide2.Items.Item(0).ToString
            Me.lblConstructionAreaSideA2.Text = Me.lstConstructionTypeSide1.Items.Item(1).ToString
            Me.lblConstructionAreaSideB2.Text = Me.lstConstructionTypeSide2.Items.Item(1).ToString

            ' Row products are unguarded here, so both side lists must hold numeric text at
            ' indexes 0 and 1.
            Me.lblHomeTax1.Text = CDbl(Me.lblConstructionAreaSideA1.Text) * CDbl(Me.lblConstructionAreaSideB1.Text) * CDbl(Me.lblConstructionAreaSQFTRate1.Text)
            Me.lblHomeTax2.Text = CDbl(Me.lblConstructionAreaSideA2.Text) * CDbl(Me.lblConstructionAreaSideB2.Text) * CDbl(Me.lblConstructionAreaSQFTRate2.Text)
            Me.lblHomeTax4.Text = CDbl(Me.lblConstructionAreaSideA4.Text) * CDbl(Me.lblConstructionAreaSideB4.Text) * CDbl(Me.lblConstructionAreaSQFTRate4.Text)
            Me.lblHomeTax5.Text = CDbl(Me.lblConstructionAreaSideA5.Text) * CDbl(Me.lblConstructionAreaSideB5.Text) * CDbl(Me.lblConstructionAreaSQFTRate5.Text)

        ElseIf Me.lstConstructionType1.Items.Count = 3 Then

            Me.lblConstructionType1.Text = Me.lstConstructionType1.Items.Item(0).ToString
            Me.lblConstructionType2.Text = Me.lstConstructionType1.Items.Item(1).ToString
            Me.lblConstructionType3.Text = Me.lstConstructionType1.Items.Item(2).ToString

            'Me.lblConstructionType1.Text ka prakar check karo file me hai ya nahi
            ConstructionRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@VarTmp1", Me.lblConstructionType1.Text, Nothing)
            'check rate
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate1.Text = "0"
            Else
                lblConstructionAreaSQFTRate1.Text = ConstructionRate
            End If
            ConstructionRate = Nothing

            ConstructionRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@TmpVar1", Me.lblConstructionType2.Text, Nothing)
            'check rate
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate2.Text = "0"
            Else
                lblConstructionAreaSQFTRate2.Text = ConstructionRate
            End If
            ConstructionRate = Nothing

            ConstructionRate = CheckFieldDataWithVar("tblConstructionRate", "Rate_ConstructionRate", "where Rate_PropertyDescription=@TmpVar1", Me.lblConstructionType3.Text, Nothing)
            'check rate
            If ConstructionRate = "" Then
                lblConstructionAreaSQFTRate3.Text = "0"
            Else
                lblConstructionAreaSQFTRate3.Text = ConstructionRate
            End If
            ConstructionRate = Nothing

            If cbNoTax.Checked = True Then
                lblConstructionAreaSQFTRate1.Text = 0
                lblConstructionAreaSQFTRate2.Text = 0
                lblConstructionAreaSQFTRate3.Text = 0
            End If

            Me.lblConstructionAreaSideA1.Text = Me.lstConstructionTypeSide1.Items.Item(0).ToString
            Me.lblConstructionAreaSideB1.Text = Me.lstConstructionTypeSide2.Items.Item(0).ToString
            Me.lblConstructionAreaSideA2.Text = Me.lstConstructionTypeSide1.Items.Item(1).ToString
            Me.lblConstructionAreaSideB2.Text = Me.lstConstructionTypeSide2.Items.Item(1).ToString
            Me.lblConstructionAreaSideA3.Text = Me.lstConstructionTypeSide1.Items.Item(2).ToString
            Me.lblConstructionAreaSideB3.Text = Me.lstConstructionTypeSide2.Items.Item(2).ToString

            ' In this branch each product is computed only when its side A is non-empty. A skipped
            ' row keeps its previous tax text, which still enters the gross sum.
            If Not Me.lblConstructionAreaSideA1.Text = "" Then
                Me.lblHomeTax1.Text = CDbl(Me.lblConstructionAreaSideA1.Text) * CDbl(Me.lblConstructionAreaSideB1.Text) * CDbl(Me.lblConstructionAreaSQFTRate1.Text)
            End If
            If Not Me.lblConstructionAreaSideA2.Text = "" Then
                Me.lblHomeTax2.Text = CDbl(Me.lblConstructionAreaSideA2.Text) * CDbl(Me.lblConstructionAreaSideB2.Text) * CDbl(Me.lblConstructionAreaSQFTRate2.Text)
            End If
            If Not Me.lblConstructionAreaSideA3.Text = "" Then
                Me.lblHomeTax3.Text = CDbl(Me.lblConstructionAreaSideA3.Text) * CDbl(Me.lblConstructionAreaSideB3.Text) * CDbl(Me.lblConstructionAreaSQFTRate3.Text)
            End If
            If Not Me.lblConstructionAreaSideA4.Text = "" Then
                Me.lblHomeTax4.Text = CDbl(Me.lblConstructionAreaSideA4.Text) * CDbl(Me.lblConstructionAreaSideB4.Text) * CDbl(Me.lblConstructionAreaSQFTRate4.Text)
            End If
            If Not Me.lblConstructionAreaSideA5.Text = "" Then
                Me.lblHomeTax5.Text = CDbl(Me.lblConstructionAreaSideA5.Text) * CDbl(Me.lblConstructionAreaSideB5.Text) * CDbl(Me.lblConstructionAreaSQFTRate5.Text)
            End If
        ElseIf Me.lstConstructionType1.Items.Count = 0 Then
            ' No types: rows 1 to 3 are blanked so the area step skips them and their tax is "0".
            ' Only the two floors are taxed.
            Me.lblConstructionAreaSideA1.Text = ""
            Me.lblConstructionAreaSideB1.Text = ""
            Me.lblConstructionAreaSideA2.Text = ""
            Me.lblConstructionAreaSideB2.Text = ""
            Me.lblConstructionAreaSideA3.Text = ""
            Me.lblConstructionAreaSideB3.Text = ""
            Me.lblHomeTax1.Text = "0"
            Me.lblHomeTax2.Text = "0"
            Me.lblHomeTax3.Text = "0"
            Me.lblHomeTax4.Text = CDbl(Me.lblConstructionAreaSideA4.Text) * CDbl(Me.lblConstructionAreaSideB4.Text) * CDbl(Me.lblConstructionAreaSQFTRate4.Text)
            Me.lblHomeTax5.Text = CDbl(Me.lblConstructionAreaSideA5.Text) * CDbl(Me.lblConstructionAreaSideB5.Text) * CDbl(Me.lblConstructionAreaSQFTRate5.Text)
        End If

        'Now calculate total area
        If Not Me.lblConstructionAreaSideA1.Text = "" Then
            ' Gross construction area is the sum of plain side products without rates. For
            ' example, rows 20×10 and 15×10 plus floors 10×10 and 0×0 give 200 + 150 + 100 + 0 =
            ' 450.
            ConstructionAreaSide1 = CDbl(Me.lblConstructionAreaSideA1.Text) * CDbl(Me.lblConstructionAreaSideB1.Text)
        End If

        If Not Me.lblConstructionAreaSideA2.Text = "" Then
            ConstructionAreaSide2 = CDbl(Me.lblConstructionAreaSideA2.Text) * CDbl(Me.lblConstructionAreaSideB2.Text)
        End If

        If Not Me.lblConstructionAreaSideA3.Text = "" Then
            ConstructionAreaSide3 = CDbl(Me.lblConstructionAreaSideA3.Text) * CDbl(Me.lblConstructionAreaSideB3.Text)
        End If

        If Not Me.lblConstructionAreaSideA4.Text = "" Then
            ConstructionAreaSide4 = CDbl(Me.lblConstructionAreaSideA4.Text) * CDbl(Me.lblConstructionAreaSideB4.Text)
        End If

        ' The second floor area is taken without an empty-side check. It relies on the floor-2
        ' block having left numeric text in both side labels.
        ConstructionAreaSide5 = CDbl(Me.lblConstructionAreaSideA5.Text) * CDbl(Me.lblConstructionAreaSideB5.Text)
        Me.lblConstructionAreaGross.Text = ConstructionAreaSide1 + ConstructionAreaSide2 + ConstructionAreaSide3 + ConstructionAreaSide4 + ConstructionAreaSide5

        'Calculate Plot Area
        Me.lblTotalPlotAreaSideA1.Text = Me.txtPlotTotalCountSide1.Text
        ' Plot area is plot side 1 × plot side 3, for example 30 × 40 = 1200.
        ' calculateEmptyPloatAreaAndSetRates reads this label next, so it must be set first.
        Me.lblTotalPlotAreaSideb1.Text = Me.txtPlotTotalCountSide3.Text
        Me.lblTotalPlotAreaGross.Text = CDbl(Me.lblTotalPlotAreaSideA1.Text) * CDbl(Me.lblTotalPlotAreaSideb1.Text)

        'Calculate Empty Place Area And Rates
        calculateEmptyPloatAreaAndSetRates() 'emp rate

        'Empty together Rate
        Me.lblBhumiTax1.Text = CDbl(Me.lblEmptyPlotAreaSQFT1.Text) * CDbl(Me.lblEmptyPlotSQFTRate1.Text)

        'Calculate Grahan and bhumi tax
        Me.lblGruhAndBhumiTaxGross.Text = CDbl(Me.lblHomeTax1.Text) + CDbl(Me.lblHomeTax2.Text) + CDbl(Me.lblHomeTax3.Text) + CDbl(Me.lblHomeTax4.Text) + CDbl(Me.lblHomeTax5.Text) + CDbl(Me.lblBhumiTax1.Text) + CDbl(Me.lblBhumiTax2.Text) + CDbl(Me.lblBhumiTax3.Text)

        ' Needs lblConstructionAreaGross already written, since the charge slab is chosen from it.
        CalculateElectAndHealthTax()
        ' Total is the building and land tax plus the two flat charges. For example, 1890 + 100 +
        ' 50 gives 2040, and the gross total simply mirrors it.
        Me.lblTotalTax1.Text = CDbl(Me.lblGruhAndBhumiTaxGross.Text) + CDbl(Me.lblElectricityTaxGross.Text) + CDbl(Me.lblHealthTaxGross.Text)
        Me.lblTotalTaxGross.Text = Me.lblTotalTax1.Text

    End Sub
    ''' <summary>
    ''' Finds the open land left on the plot and picks its per-square-foot rate by size slab. It
    ''' expects lblConstructionAreaGross and lblTotalPlotAreaGross to hold current numeric text.
    ''' </summary>
    Private Sub calculateEmptyPloatAreaAndSetRates()
        Dim totalConstructionAreaForEmptyPlotCalculation As Double = 0
        Dim remaningEmptyPlotArea As Double = 0
        Dim toatlConstructionArea As Double = 0

        ' Calculate floor areas
        totalConstructionAreaForEmptyPlotCalculation = CDbl(lblConstructionAreaSideA4.Text) * CDbl(lblConstructionAreaSideB4.Text) + CDbl(lblConstructionAreaSideA5.Text) * CDbl(lblConstructionAreaSideB5.Text)

        ' Calculate empty plot area
        toatlConstructionArea = CDbl(Me.lblConstructionAreaGross.Text) - totalConstructionAreaForEmptyPlotCalculation
        ' Only the ground-level rows count against the plot, because the two floor areas are
        ' subtracted from the gross first. For example, gross 450 minus floors 100 leaves 350, so
        ' a 1200 plot has 850 empty.
        Me.lblEmptyPlotAreaSQFT1.Text = CDbl(Me.lblTotalPlotAreaGross.Text) - toatlConstructionArea

        ' Reset variables for rate calculation
        totalConstructionAreaForEmptyPlotCalculation = 0
        ' Resetting these locals has no effect on the slab choice, which reads only the empty-area
        ' label.
        toatlConstructionArea = 0

        ' Calculate plot area
        remaningEmptyPlotArea = CDbl(Me.lblEmptyPlotAreaSQFT1.Text)

        'Check Plot Rates
        If remaningEmptyPlotArea > 0 And remaningEmptyPlotArea <= 500 Then
            ' Slabs include their upper bound: exactly 500 uses the 1–500 column and 500.5 uses
            ' the 501–1000 column. An 850 empty area falls in the second slab.
            Me.lblEmptyPlotSQFTRate1.Text = CheckFieldData("tblOpenPlotRAte", "OpenPlot_1To500SqftRate", "where OpenPlot_ID=1")
        ElseIf remaningEmptyPlotArea > 500 And remaningEmptyPlotArea <= 1000 Then
            Me.lblEmptyPlotSQFTRate1.Text = CheckFieldData("tblOpenPlotRAte", "OpenPlot_501To1000SqftRate", "where OpenPlot_ID=1")
        ElseIf remaningEmptyPlotArea > 1000 And remaningEmptyPlotArea <= 1500 Then
            Me.lblEmptyPlotSQFTRate1.Text = CheckFieldData("tblOpenPlotRAte", "OpenPlot_1001To1500SqftRate", "where OpenPlot_ID=1")
        ElseIf remaningEmptyPlotArea > 1500 Then
            ' All four slab columns are read from the row with OpenPlot_ID=1.
            Me.lblEmptyPlotSQFTRate1.Text = CheckFieldData("tblOpenPlotRAte", "OpenPlot_Above1500Rate", "where OpenPlot_ID=1")
        Else
            ' Zero or negative empty area, for example when ground construction exceeds the plot,
            ' gets a rate of "0" and so no land tax.
            Me.lblEmptyPlotSQFTRate1.Text = "0"
        End If

        ' Rates 2 and 3 are zeroed here as well, although this method computes only rate 1.
        If cbNoTax.Checked = True Then
            Me.lblEmptyPlotSQFTRate1.Text = 0
            Me.lblEmptyPlotSQFTRate2.Text = 0
            Me.lblEmptyPlotSQFTRate3.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Sets the electricity and health charges as flat amounts chosen by the gross construction
    ''' area slab, not multiplied by area. Both gross labels are then copied from the row-1 labels.
    ''' </summary>
    Private Sub CalculateElectAndHealthTax()

        Dim Elect As Double = 0
        Dim Health As Double = 0

        ' The label text is converted to a number for these comparisons, so it must hold a numeric
        ' value. A gross below 1 matches no slab, and the charge labels keep their previous values.
        If Me.lblConstructionAreaGross.Text >= 1 And Me.lblConstructionAreaGross.Text <= 300 Then
            ' Each slab reads its own pair of columns from the row with EH_ID=1. CDbl throws if
            ' the lookup returns non-numeric text. For example, a gross of 450 falls in the
            ' 301–700 slab.
            Elect = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Elect", "where EH_ID=1"))
            Health = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Health", "where EH_ID=1"))
            ' The Double is converted to text on assignment. The no-tax override writes "0.00"
            ' instead.
            Me.lblElectricTax1.Text = Elect
            Me.lblHealthTax1.Text = Health
            If cbNoTax.Checked = True Then
                Me.lblElectricTax1.Text = "0.00"
                Me.lblHealthTax1.Text = "0.00"
            End If
        ElseIf Me.lblConstructionAreaGross.Text > 300 And Me.lblConstructionAreaGross.Text <= 700 Then
            Elect = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Elect", "where EH_ID=1"))
            Health = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Health", "where EH_ID=1"))
            Me.lblElectricTax1.Text = Elect
            Me.lblHealthTax1.Text = Health
            If cbNoTax.Checked = True Then
                Me.lblElectricTax1.Text = "0.00"
                Me.lblHealthTax1.Text = "0.00"
            End If
        ElseIf Me.lblConstructionAreaGross.Text > 700 Then
            Elect = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Elect", "where EH_ID=1"))
            Health = CDbl(CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Health", "where EH_ID=1"))
            Me.lblElectricTax1.Text = Elect
            Me.lblHealthTax1.Text = Health
            If cbNoTax.Checked = True Then
                Me.lblElectricTax1.Text = "0.00"
                Me.lblHealthTax1.Text = "0.00"
            End If
        End If
        ' The gross labels copy the row-1 values even when no slab matched, so they can carry
        ' values from an earlier calculation.
        Me.lblElectricityTaxGross.Text = Me.lblElectricTax1.Text
        Me.lblHealthTaxGross.Text = Me.lblHealthTax1.Text

        Elect = 0
        Health = 0
    End Sub

#End Region

End Class
