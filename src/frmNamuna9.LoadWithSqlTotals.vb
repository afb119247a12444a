' Loads the year-wise Namuna 9 demand register for the chosen year and village into dg1, either in
' full or narrowed by the text in txtName. Each method first checks the year combo and then builds
' one of two queries, chosen by AllNondi. One query returns properties that have a year-wise
' record, with the per-tax totals worked out in SQL. The other returns properties that have no
' record for that year. The query goes into the shared tmpSql2023, is run through the form-level
' adapter, dataSet and cnn, and the grid is then labelled purely by column position, so every
' select list must keep the same column order.
Imports ClosedXML
Imports ClosedXML.Excel
Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

#Region "Function for Namuna 9 2023 year"

    ''' <summary>
    ''' With AllNondi False it lists the properties that already have a row in tblNamuna9YrWise for
    ''' the selected year. With AllNondi True it lists the village's properties that have no such
    ''' row, taking their current amounts from the application record and appending a tick-box
    ''' column so rows can be picked.
    ''' </summary>
    Private Sub LoadNamuna92023_WithSqlCalculationTotal(AllNondi As Boolean)
        Dim tmpsal As String = ""
        Dim tmpVillage As String = ""

        Dim command As OleDbCommand = Nothing

        ' Without a year neither query can be built, because the year feeds the filter in both
        ' branches.
        If cmbSal.Text = "" Then
            MsgBox("कृपया नमुना ९ साठी साल निवडा !", vbCritical, "ई-ग्रामसेवक संगणक प्रणाली..")
            cmbSal.Focus()
            Exit Sub
        End If

        ' Because the operator is Or and not OrElse, both conditions are always evaluated; either
        ' one being true falls back to the first village.
        If cmbVillage.SelectedIndex = -1 Or cmbVillage.Text = "" Then

            ' This needs at least one item in the village list; with an empty list, setting index
            ' 0 throws.
            cmbVillage.SelectedIndex = 0

        End If

        ' The year is pasted straight into the SQL text as a quoted literal, so each single quote
        ' is doubled to keep the literal closed; a value such as 2023-24 passes through unchanged.
        tmpsal = cmbSal.Text.Replace("'", "''")
        tmpVillage = cmbVillage.Text

        ' Both branches must produce the same 35 leading columns in the same order, because the
        ' grid setup below addresses columns only by index.
        If AllNondi = False Then
            ' The WHERE test on N9_FYR drops application rows whose left join found no year row,
            ' so only properties with a record for the year come back. Column 4 joins the name and
            ' the occupant name as Name(Occupant). As an example, house values of pending 100,
            ' penalty 10 and current 50 give TOTALGHAR 160. AllTotal adds the seven tax totals
            ' plus the warrant and notice fees, then subtracts Sut, with a null Sut counted as 0.
            ' For instance, totals of 500, fees of 20 and 10 and a Sut of 30 give 500.
            ' SchemeDiscount is the scheme percentage divided by 100, so a stored 10 becomes 0.1,
            ' and it is 0 when no scheme matches.
            tmpSql2023 = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo," &
              "tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name &'('& tblApplicationNew.App_BhogwatdarName &')' ," &
                         "tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID," &
                         "tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR," &
                         "Round((tblNamuna9YrWise.N9_PENDINGGHAR+tblNamuna9YrWise.N9_DANDGHAR+tblNamuna9YrWise.N9_CHALUGHAR),2) as TOTALGHAR, " &
                        "tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,(tblNamuna9YrWise.N9_PENDINGDIWA+tblNamuna9YrWise.N9_CHALUDIWA) as TOTALDIWA, " &
                        "tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,(tblNamuna9YrWise.N9_PENDINGHELTH+tblNamuna9YrWise.N9_CHALUHELTH) as TOTALHELTH, " &
                        "tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,(tblNamuna9YrWise.N9_PENDINGWater+tblNamuna9YrWise.N9_CHALUWater) as TOTALWater, " &
                        "tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,(tblNamuna9YrWise.N9_PENDINGWaterVishesh+tblNamuna9YrWise.N9_CHALUWaterVishesh) as TOTALWaterVishesh, " &
                        "tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,(tblNamuna9YrWise.N9_PENDINGSafai+tblNamuna9YrWise.N9_CHALUSafail) as TOTALSafai, " &
                        "tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,(tblNamuna9YrWise.N9_PENDINGToilet+tblNamuna9YrWise.N9_CHALUToilet) as TOTALToilet, " &
                        "tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee,tblNamuna9YrWise.N9_Sut, " &
                         "((TOTALGHAR+TOTALDIWA+TOTALHELTH+TOTALWater+TOTALWaterVishesh+TOTALSafai+TOTALToilet+tblNamuna9YrWise.N9_WarantFee+tblNamuna9YrWise.N9_NoticeFee)-IIF(tblNamuna9YrWise.N9_Sut IS NULL,0,tblNamuna9YrWise.N9_Sut)) as AllTotal, " &
                         "(IIF(tblSchemeMaster.SCHEME_DISCOUNT IS Null,0,tblSchemeMaster.SCHEME_DISCOUNT)/100) as SchemeDiscount " &
                         "from (tblApplicationNew  left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID) " &
                            " left join tblSchemeMaster on tblNamuna9YrWise.N9_SchemeID=tblSchemeMaster.SCHEME_ID " &
                        " where tblApplicationNew.App_Village=@tmpVillage And tblNamuna9YrWise.N9_FYR='" & tmpsal & "' order by tblApplicationNew.App_srNo asc"

        ElseIf AllNondi = True Then
            ' The year test sits inside the ON clause, so unmatched applications survive the join,
            ' and N8ID IS NULL then keeps only those. The bare 0 literals stand in for the
            ' pending, penalty and fee positions so the column count matches the other branch.
            ' Current amounts come from the App_ fields, with the safai, toilet and special-water
            ' fields turned from null to 0. For example, house 120 and light 30 with the rest at 0
            ' gives an AllTotal of 150 through Val. No SchemeDiscount is selected, so this result
            ' has exactly 35 columns.
            tmpSql2023 = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo," &
                        "tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name," &
                        "tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID," &
                        "0,0,tblApplicationNew.App_17_Total1,(tblApplicationNew.App_17_Total1) as TOTALGHAR, " &
                        "0,tblApplicationNew.App_18_Total1,(tblApplicationNew.App_18_Total1) as TOTALDIWA, " &
                        "0,tblApplicationNew.App_19_total1,(tblApplicationNew.App_19_total1) as TOTALHELTH, " &
                        "0,tblApplicationNew.App_20_total1,(tblApplicationNew.App_20_total1) as TOTALWater, " &
                        "0,IIF(tblApplicationNew.App_20_total1_1 IS NULL,0,tblApplicationNew.App_20_total1_1),(IIF(tblApplicationNew.App_20_total1_1 IS NULL,0,tblApplicationNew.App_20_total1_1)) as TOTALWaterVishesh, " &
                        "0,IIF(tblApplicationNew.App_SafaiKarChalu IS NULL,0,tblApplicationNew.App_SafaiKarChalu),(IIF(tblApplicationNew.App_SafaiKarChalu IS NULL,0,tblApplicationNew.App_SafaiKarChalu)) as TOTALSafai, " &
                        "0,IIf(tblApplicationNew.App_LatrinKarChalu Is NULL, 0, tblApplicationNew.App_LatrinKarChalu),(IIf(tblApplicationNew.App_LatrinKarChalu Is NULL, 0, tblApplicationNew.App_LatrinKarChalu)) as TOTALToilet, " &
                        "0,0,tblNamuna9YrWise.N9_Sut, " &
                        "(val(TOTALGHAR)+val(TOTALDIWA)+Val(TOTALHELTH)+Val(TOTALWater)+val(TOTALWaterVishesh)+val(TOTALSafai)+val(TOTALToilet)) as AllTotal " &
                        "from tblApplicationNew left join tblNamuna9YrWise on ((tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID) and (tblNamuna9YrWise.N9_FYR='" & tmpsal & "')) " &
                        "where tblApplicationNew.App_Village=@tmpVillage and tblNamuna9YrWise.N9_N8ID IS Null " &
                        " order by tblApplicationNew.App_srNo asc"
        End If

        ' This runs before cnn is handed to the new adapter below.
        ConnectToDatabase()

        ' Clearing the columns first removes the unbound tick-box column from an earlier
        ' all-properties load, so repeated loads do not pile up extra columns.
        dg1.Columns.Clear()

        ' Each call replaces the form-level adapter and dataSet, so any earlier table bound to the
        ' grid is dropped.
        adapter = New OleDbDataAdapter(tmpSql2023, cnn)
        dataSet = New DataSet

        'Fill the DataTable with records from Table.
        adapter.SelectCommand.Parameters.AddWithValue("@tmpVillage", tmpVillage)
        ' The table name given here must match the name used on the next binding line.
        adapter.Fill(dataSet, "tblNamuna9YrWise")

        'Bind the DataTable to the DataGridView.
        dg1.DataSource = dataSet.Tables("tblNamuna9YrWise")

        ' The index map is: 0 ID; 1 serial; 2 property number; 3 occupant; 4 name; 5–8 year-row
        ' keys; 9–12 house; 13–15 light; 16–18 health; 19–21 general water; 22–24 special water;
        ' 25–27 cleaning; 28–30 toilet; 31 and 32 fees; 33 Sut; 34 AllTotal; 35 SchemeDiscount
        ' when present.
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        With dg1
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            ' The ID column stays in the bound table but is hidden from view.
            .Columns(0).Visible = False
            .Columns(1).Visible = True
            .Columns(1).HeaderText = "अ.क्र."
            .Columns(1).Width = 20
            .Columns(1).ReadOnly = True
            .Columns(2).Visible = True
            .Columns(2).HeaderText = "मा.क्र."
            .Columns(2).DefaultCellStyle.Font = New Font(DefFont, 8, FontStyle.Regular)
            .Columns(2).Width = 110
            .Columns(2).ReadOnly = True
            ' The occupant column is hidden, and column 4 is shown as the owner name instead.
            .Columns(3).Visible = False
            .Columns(4).Visible = True
            .Columns(4).HeaderText = "मा.धारकाचे नाव"
            .Columns(4).ReadOnly = True
            .Columns(4).DefaultCellStyle.Font = New Font(DefFont, 12, FontStyle.Regular)
            .Columns(4).Width = 150
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False
            ' Columns 9 and 10 get their widths here because the loop below starts at 11; they
            ' keep the default visibility.
            .Columns(9).Width = 40
            .Columns(10).Width = 30
            ' The loop assumes at least 35 columns, which both query shapes provide.
            For i = 11 To 34
                .Columns(i).Visible = True
                .Columns(i).Width = 40
                .Columns(i).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
            Next

            .Columns(9).HeaderText = "थकीत घर"
            .Columns(10).HeaderText = "दंड"
            .Columns(11).HeaderText = "चालू घर"
            .Columns(12).HeaderText = "एकूण घर"
            Dim ColorRed As System.Drawing.Color = Drawing.Color.Red
            ' Pending house tax is drawn in red so it stands out from current amounts.
            .Columns(9).DefaultCellStyle.ForeColor = ColorRed
            .Columns(13).HeaderText = "थकीत दिवा"
            .Columns(14).HeaderText = "चालू दिवा"
            .Columns(15).HeaderText = "एकूण दिवा"
            .Columns(16).HeaderText = "थकीत आ.कर"
            .Columns(17).HeaderText = "चालू आ.कर"
            .Columns(18).HeaderText = "एकूण आ.कर"
            .Columns(19).HeaderText = "थकीत सा.पाणी"
            .Columns(20).HeaderText = "चालू सा.पाणी"
            .Columns(21).HeaderText = "एकूण सा.पाणी"
            .Columns(22).HeaderText = "थकीत वि.पाणी"
            .Columns(23).HeaderText = "चालू वि.पाणी"
            .Columns(24).HeaderText = "एकूण वि.पाणी"
            .Columns(25).HeaderText = "थकीत सफाई"
            .Columns(26).HeaderText = "चालू सफाई"
            .Columns(27).HeaderText = "एकूण सफाई"
            ' The toilet columns are hidden, yet in the first branch their total still counts
            ' toward AllTotal.
            .Columns(28).Visible = False
            .Columns(29).Visible = False
            .Columns(30).Visible = False
            .Columns(28).HeaderText = "थकीत शौ.कर"
            .Columns(29).HeaderText = "चालू शौ.कर"
            .Columns(30).HeaderText = "एकूण शौ.कर"
            .Columns(31).HeaderText = "वारंट फी"
            .Columns(32).HeaderText = "नोटीस फी"
            .Columns(31).Width = 30
            .Columns(32).Width = 30
            .Columns(33).Width = 40
            .Columns(33).HeaderText = "सुट"
            .Columns(34).HeaderText = "एकूण"

            ' Column 35 exists only when SchemeDiscount is selected. In the all-properties query,
            ' index 35 is out of range, and the exception is caught and ignored.
            Try
                .Columns(35).Visible = False
            Catch ex As Exception


            End Try

            If AllNondi = True Then
                Dim ColCB As New DataGridViewCheckBoxColumn
                ColCB.HeaderText = "+"
                ColCB.Name = "ColCB"

                ' Inserting at the current count appends the tick-box after every data column, so
                ' indexes 0–34 keep their meaning; it is reached by the name ColCB.
                Dim xI As Integer = .Columns.Count
                .Columns.Insert(xI, ColCB)
                .Columns("ColCB").Width = 30

            End If


        End With

        ' The CellFormatting handler is attached only after the grid columns are fully set up.
        AddHandler dg1.CellFormatting, AddressOf dg1_CellFormatting

    End Sub
    ''' <summary>
    ''' Works like the unfiltered loader but also keeps only rows whose name, occupant name or
    ''' property number contains the txtName text. A search for 12, for example, matches property
    ''' number A-123.
    ''' </summary>
    Private Sub LoadNamuna92023_WithSqlCalculationTotalSearch(AllNondi As Boolean)
        Dim tmpsal As String = ""
        Dim tmpVillage As String = ""


        Dim command As OleDbCommand = Nothing
        Dim reader As OleDbDataReader = Nothing
        ' The search text is bound as a parameter rather than concatenated, so quotes in it need
        ' no escaping. Empty text turns each pattern into %% and filters nothing.
        Dim tmpSearchString As String = txtName.Text

        If cmbSal.Text = "" Then
            MsgBox("कृपया नमुना ९ साठी साल निवडा !", vbCritical, "ई-ग्रामसेवक संगणक प्रणाली..")
            cmbSal.Focus()
            Exit Sub
        End If

        If cmbVillage.SelectedIndex = -1 Or cmbVillage.Text = "" Then

            cmbVillage.SelectedIndex = 0

        End If

        ' Only the first branch pastes the year into the SQL; the all-properties branch below
        ' binds it as @tmpSal.
        tmpsal = cmbSal.Text.Replace("'", "''")
        tmpVillage = cmbVillage.Text

        ' The select list matches the unfiltered version except that column 4 holds only App_Name,
        ' with no occupant name in brackets.
        If AllNondi = False Then
            tmpSql2023 = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo," &
          "tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name," &
                         "tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID," &
                         "tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,(tblNamuna9YrWise.N9_PENDINGGHAR+tblNamuna9YrWise.N9_DANDGHAR+tblNamuna9YrWise.N9_CHALUGHAR) as TOTALGHAR, " &
                        "tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,(tblNamuna9YrWise.N9_PENDINGDIWA+tblNamuna9YrWise.N9_CHALUDIWA) as TOTALDIWA, " &
                        "tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,(tblNamuna9YrWise.N9_PENDINGHELTH+tblNamuna9YrWise.N9_CHALUHELTH) as TOTALHELTH, " &
                        "tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,(tblNamuna9YrWise.N9_PENDINGWater+tblNamuna9YrWise.N9_CHALUWater) as TOTALWater, " &
                        "tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,(tblNamuna9YrWise.N9_PENDINGWaterVishesh+tblNamuna9YrWise.N9_CHALUWaterVishesh) as TOTALWaterVishesh, " &
                        "tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,(tblNamuna9YrWise.N9_PENDINGSafai+tblNamuna9YrWise.N9_CHALUSafail) as TOTALSafai, " &
                        "tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,(tblNamuna9YrWise.N9_PENDINGToilet+tblNamuna9YrWise.N9_CHALUToilet) as TOTALToilet, " &
                        "tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee,tblNamuna9YrWise.N9_Sut, " &
                         "((TOTALGHAR+TOTALDIWA+TOTALHELTH+TOTALWater+TOTALWaterVishesh+TOTALSafai+TOTALToilet+tblNamuna9YrWise.N9_WarantFee+tblNamuna9YrWise.N9_NoticeFee)-IIF(tblNamuna9YrWise.N9_Sut IS NULL,0,tblNamuna9YrWise.N9_Sut)) as AllTotal, " &
                         "(IIF(tblSchemeMaster.SCHEME_DISCOUNT IS Null,0,tblSchemeMaster.SCHEME_DISCOUNT)/100) as SchemeDiscount " &
                         "from (tblApplicationNew  left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID) " &
                            " left join tblSchemeMaster on tblNamuna9YrWise.N9_SchemeID=tblSchemeMaster.SCHEME_ID " &
                        " where tblApplicationNew.App_Village=@tmpVillage And tblNamuna9YrWise.N9_FYR='" & tmpsal & "' and (tblApplicationNew.App_Name like '%' + @SearchString + '%' or tblApplicationNew.App_BhogwatdarName like '%' + @SearchString + '%'or tblApplicationNew.App_PropertyNo like '%' + @SearchString + '%') order by tblApplicationNew.App_srNo asc"


        ElseIf AllNondi = True Then
            ' This branch reads the stored N9_ total columns instead of the App_ fields and
            ' selects no SchemeDiscount, which leaves 35 columns.
            tmpSql2023 = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo," &
                       "tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee,tblNamuna9YrWise.N9_Sut, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on ((tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID) and (tblNamuna9YrWise.N9_FYR=@tmpSal)) where tblApplicationNew.App_Village=@tmpVillage and tblNamuna9YrWise.N9_N8ID IS Null and (tblApplicationNew.App_Name like '%' + @SearchString + '%' or tblApplicationNew.App_BhogwatdarName like '%' + @SearchString + '%' or tblApplicationNew.App_PropertyNo like '%' + @SearchString + '%') order by tblApplicationNew.App_srNo asc"
        End If

        ' cnn is prepared before the adapter is built on it.
        ConnectToDatabase()

        ' Clearing the columns drops any tick-box column added by a previous all-properties load.
        dg1.Columns.Clear()

        adapter = New OleDbDataAdapter(tmpSql2023, cnn)
        dataSet = New DataSet

        'Fill the DataTable with records from Table.
        ' All properties: the year sits in the join, before the village, and binds first.
        If AllNondi = True Then adapter.SelectCommand.Parameters.AddWithValue("@tmpSal", cmbSal.Text)
        ' OleDbCommand binds parameters by position, so they are added in the order they first
        ' appear in the SQL text. In the first branch, the village comes first.
        adapter.SelectCommand.Parameters.AddWithValue("@tmpVillage", tmpVillage)
        ' This is added last because the LIKE tests follow both the year and the village in both
        ' query texts.
        adapter.SelectCommand.Parameters.AddWithValue("@SearchString", tmpSearchString)
        ' The table name matches the lookup on the binding line below.
        adapter.Fill(dataSet, "tblNamuna9YrWise")

        'Bind the DataTable to the DataGridView.
        dg1.DataSource = dataSet.Tables("tblNamuna9YrWise")

        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        With dg1
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            .Columns(0).Visible = False
            .Columns(1).Visible = True
            .Columns(1).HeaderText = "अ.क्र."
            .Columns(1).Width = 20
            .Columns(1).ReadOnly = True
            .Columns(2).Visible = True
            .Columns(2).HeaderText = "मा.क्र."
            .Columns(2).DefaultCellStyle.Font = New Font(DefFont, 8, FontStyle.Regular)
            .Columns(2).Width = 110
            .Columns(2).ReadOnly = True
            .Columns(3).Visible = False
            .Columns(4).Visible = True
            .Columns(4).HeaderText = "मा.धारकाचे नाव"
            .Columns(4).ReadOnly = True
            ' In search results the name column uses size 10 instead of the 12 used by the
            ' unfiltered loader.
            .Columns(4).DefaultCellStyle.Font = New Font(DefFont, 10, FontStyle.Regular)
            .Columns(4).Width = 150
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False
            .Columns(9).Width = 40
            .Columns(10).Width = 30
            ' As in the unfiltered loader, this relies on columns 11 to 34 existing in both query
            ' shapes.
            For i = 11 To 34
                .Columns(i).Visible = True
                .Columns(i).Width = 40
                .Columns(i).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
            Next

            .Columns(9).HeaderText = "थकीत घर"
            .Columns(10).HeaderText = "दंड"
            .Columns(11).HeaderText = "चालू घर"
            .Columns(12).HeaderText = "एकूण घर"
            .Columns(13).HeaderText = "थकीत दिवा"
            .Columns(14).HeaderText = "चालू दिवा"
            .Columns(15).HeaderText = "एकूण दिवा"
            .Columns(16).HeaderText = "थकीत आ.कर"
            .Columns(17).HeaderText = "चालू आ.कर"
            .Columns(18).HeaderText = "एकूण आ.कर"
            .Columns(19).HeaderText = "थकीत सा.पाणी"
            .Columns(20).HeaderText = "चालू सा.पाणी"
            .Columns(21).HeaderText = "एकूण सा.पाणी"
            .Columns(22).HeaderText = "थकीत वि.पाणी"
            .Columns(23).HeaderText = "चालू वि.पाणी"
            .Columns(24).HeaderText = "एकूण वि.पाणी"
            .Columns(25).HeaderText = "थकीत सफाई"
            .Columns(26).HeaderText = "चालू सफाई"
            .Columns(27).HeaderText = "एकूण सफाई"
            .Columns(28).Visible = False
            .Columns(29).Visible = False
            .Columns(30).Visible = False
            .Columns(28).HeaderText = "थकीत शौ.कर"
            .Columns(29).HeaderText = "चालू शौ.कर"
            .Columns(30).HeaderText = "एकूण शौ.कर"
            .Columns(31).HeaderText = "वारंट फी"
            .Columns(32).HeaderText = "नोटीस फी"
            .Columns(31).Width = 30
            .Columns(32).Width = 30
            .Columns(33).Width = 40
            .Columns(33).HeaderText = "सुट"
            .Columns(34).HeaderText = "एकूण"

            ' Checking the count here avoids the out-of-range exception that the unfiltered loader
            ' catches instead.
            If .Columns.Count > 35 Then .Columns(35).Visible = False

            ' The tick-box is appended only for properties without a year record, again after the
            ' data columns, so the data indexes stay unchanged.
            If AllNondi = True Then
                Dim ColCB As New DataGridViewCheckBoxColumn
                ColCB.HeaderText = "+"
                ColCB.Name = "ColCB"

                Dim xI As Integer = .Columns.Count
                .Columns.Insert(xI, ColCB)
                .Columns("ColCB").Width = 30

            End If


        End With

    End Sub

#End Region

End Class
