' Loads the Namuna 9 register for the chosen village and year into the grid dg1, from
' tblApplicationNew left-joined to tblNamuna9YrWise, in one of two ways. LoadNamuna9 reads the
' rows with a data reader and turns every empty or non-numeric amount into 0. It adds each row to
' the grid's predefined unbound columns, colours the rows, and switches the select column and
' pnlVasuli on or off. LoadNamuna92023 instead clears every grid column and binds a filled DataSet
' table, so its columns follow the SELECT list and are relabelled by index. After LoadNamuna92023
' runs, the grid no longer has the columns, such as ColSelect, that LoadNamuna9 addresses by name
' and index.
Imports System.Data.OleDb

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AllNondi picks the query. False lists only properties that have a record for the chosen
    ''' year. True drops the year test entirely.
    ''' </summary>
    Private Sub LoadNamuna9(AllNondi As Boolean)
        Dim tmpYear As String = ""
        Dim tmpSql As String = ""
        Dim tmpvillage As String = ""

        Dim myCommand As OleDbCommand = Nothing
        Dim myReader As OleDbDataReader = Nothing




        ' A year is required. Without one the user is warned, focus moves to the year box, and the
        ' grid is left untouched.
        If cmbSal.Text = "" Then
            MsgBox("कृपया नमुना ९ साठी साल निवडा !", vbCritical, "ई-ग्रामसेवक संगणक प्रणाली..")
            cmbSal.Focus()
            Exit Sub
        End If

        ' An empty village falls back to the first item. This needs cmbVillage to hold at least
        ' one item, because setting SelectedIndex 0 on an empty list throws.
        If cmbVillage.SelectedIndex = -1 Or cmbVillage.Text = "" Then
            cmbVillage.SelectedIndex = 0
        End If


        tmpYear = cmbSal.Text
        tmpvillage = cmbVillage.Text


        If AllNondi = False Then
            ' The year test sits in the WHERE clause. A property without a matching record has
            ' null N9 fields, fails the test and is dropped, so the left join behaves like an
            ' inner join here.
            tmpSql = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID where tblApplicationNew.App_Village=@tmpVillage and tblNamuna9YrWise.N9_FYR=@tmpYear order by tblApplicationNew.App_srNo asc"
        Else
            If AllNondi = True Then
                ' With no year condition, a property appears once for each of its year records, or
                ' once with null N9 fields if it has none. For example, a property with records
                ' for two years gives two rows.
                tmpSql = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID where tblApplicationNew.App_Village=@tmpVillage order by tblApplicationNew.App_srNo asc"
            End If
        End If


        ConnectToDatabase()

        myCommand = New OleDbCommand(tmpSql, cnn)

        ' OleDb binds by position, not by name. The village is added first to match its
        ' placeholder, and the year is added only when the query contains its placeholder.
        myCommand.Parameters.Add(New OleDbParameter("@tmpVillage", tmpvillage))
        If AllNondi = False Then
            myCommand.Parameters.Add(New OleDbParameter("@tmpYear", tmpYear))
        End If
        myReader = myCommand.ExecuteReader()

        ' The row has 29 slots, 0 to 28, filled in the same order Rows.Add places them in the grid
        ' columns. Slots 4 to 28 take the amounts from N9_PENDINGGHAR through N9_AllTotal. N9_ID
        ' and the other key fields are read but not stored.
        Dim row As Object() = New Object(28) {}
        Dim kount As Integer = 0
        dg1.Rows.Clear()
        Dim IsNondi As Boolean
        Dim i As Integer
        While (myReader.Read() = True)
            row(0) = myReader("ID")
            row(1) = myReader("App_srNo")
            row(2) = myReader("App_PropertyNo")
            ' The owner name is followed by the occupant in brackets, e.g. "Name (Occupant)".
            row(3) = myReader("App_Name") & " (" & myReader("App_BhogwatdarName") & ")"
            ' Whatever value this branch stores, the loop below over slots 4 to 28 replaces a
            ' DBNull or non-numeric slot 4 with 0.
            If IsNumeric(myReader("N9_PENDINGGHAR")) = False Or IsDBNull(myReader("N9_PENDINGGHAR")) = False Then
                row(4) = myReader("N9_PENDINGGHAR")
            Else
                row(4) = 0
            End If
            row(5) = myReader("N9_DANDGHAR")
            row(6) = myReader("N9_CHALUGHAR")
            row(7) = myReader("N9_TOTALGHAR")
            row(8) = myReader("N9_PENDINGDIWA")
            row(9) = myReader("N9_CHALUDIWA")
            row(10) = myReader("N9_TOTALDIWA")
            row(11) = myReader("N9_PENDINGHELTH")
            row(12) = myReader("N9_CHALUHELTH")
            row(13) = myReader("N9_TOTALHELTH")
            row(14) = myReader("N9_PENDINGWater")
            row(15) = myReader("N9_CHALUWater")
            row(16) = myReader("N9_TOTALWater")
            row(17) = myReader("N9_PENDINGWaterVishesh")
            row(18) = myReader("N9_CHALUWaterVishesh")
            row(19) = myReader("N9_TOTALWaterVishesh")
            row(20) = myReader("N9_PENDINGSafai")
            row(21) = myReader("N9_CHALUSafail")
            row(22) = myReader("N9_TOTALSafai")
            row(23) = myReader("N9_PENDINGToilet")
            row(24) = myReader("N9_CHALUToilet")
            row(25) = myReader("N9_TOTALToilet")
            row(26) = myReader("N9_WarantFee")
            row(27) = myReader("N9_NoticeFee")
            row(28) = myReader("N9_AllTotal")

            ' A null N9_ID means the row came only from tblApplicationNew, i.e. the property has
            ' no tblNamuna9YrWise record in this result.
            IsNondi = True
            If IsDBNull(myReader("N9_ID")) Then
                IsNondi = False
            Else
                IsNondi = True
            End If
            ' Every blank or non-numeric amount becomes 0. For example, a property without any
            ' record shows 25 zeros rather than empty cells.
            For i = 4 To 28
                If IsDBNull(row(i)) Or IsNumeric(row(i)) = False Then
                    row(i) = 0
                End If
            Next
            ' When checked, only properties without a record are added, in red, and those with one
            ' are skipped. When unchecked, every row is added in black. kount stays equal to the
            ' index of the row just added because the grid was cleared before the loop.
            If cbShowAllNondi.Checked = True Then
                If IsNondi = False Then
                    dg1.Rows.Add(row)
                    dg1.Rows(kount).DefaultCellStyle.ForeColor = Color.Red
                    kount = kount + 1
                Else

                End If
            Else
                dg1.Rows.Add(row)
                dg1.Rows(kount).DefaultCellStyle.ForeColor = Color.Black
                kount = kount + 1
            End If

        End While

        dg1.Refresh()
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' These indexes refer to the grid's own predefined columns. Column 0 receives the hidden
        ' ID.
        With dg1
            .Columns(0).Visible = False
            .Columns(1).Visible = True
            .Columns(20).Visible = True
            .Columns(21).Visible = True
            .Columns(22).Visible = True
            .Columns(23).Visible = False
            .Columns(24).Visible = False
            .Columns(25).Visible = False

            .Columns(1).Width = 40
            .Columns(2).Width = 50
            .Columns(3).Width = 140


            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True

            .Columns(0).DefaultCellStyle.Font = New Font("Arial", 10, FontStyle.Regular)
            .Columns(1).DefaultCellStyle.Font = New Font("Arial", 10, FontStyle.Regular)
            .Columns(3).DefaultCellStyle.Font = New Font(DefFont, 10, FontStyle.Regular)
            ' The ColSelect column is shown only in the AllNondi listing.
            If AllNondi = False Then
                .Columns("ColSelect").Visible = False
            Else
                .Columns("ColSelect").Visible = True
            End If
            For i = 4 To 28
                .Columns(i).Width = 40
                .Columns(i).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
            Next
            .Columns("ColSelect").Width = 20

        End With
        ' When checked, AddDataToNewRow runs and pnlVasuli is disabled whatever the row count.
        ' Otherwise the panel is disabled only for an empty grid and keeps its current state when
        ' rows exist.
        If cbShowAllNondi.Checked = True Then
            AddDataToNewRow()
            pnlVasuli.Enabled = False
        Else
            If dg1.Rows.Count > 0 Then

            Else
                pnlVasuli.Enabled = False
            End If
        End If

        ' The last column, which receives N9_AllTotal, stays editable, while columns 1 to 3 are
        ' read-only.
        dg1.Columns(28).ReadOnly = False

    End Sub



    ''' <summary>
    ''' This method uses the same year and village rules as LoadNamuna9. It keeps its query in the
    ''' class field tmpSql2023 and shows the result by data binding rather than by adding rows.
    ''' </summary>
    Private Sub LoadNamuna92023(AllNondi As Boolean)
        Dim tmpYear As String = ""
        Dim tmpvillage As String = ""

        Dim myCommand As OleDbCommand = Nothing
        Dim myReader As OleDbDataReader = Nothing




        If cmbSal.Text = "" Then
            MsgBox("कृपया नमुना ९ साठी साल निवडा !", vbCritical, "ई-ग्रामसेवक संगणक प्रणाली..")
            cmbSal.Focus()
            Exit Sub
        End If

        If cmbVillage.SelectedIndex = -1 Or cmbVillage.Text = "" Then
            cmbVillage.SelectedIndex = 0
        End If


        tmpYear = cmbSal.Text
        tmpvillage = cmbVillage.Text


        If AllNondi = False Then
            ' This is the same filter as LoadNamuna9's year query: only properties with a record
            ' for the chosen year.
            tmpSql2023 = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID where tblApplicationNew.App_Village=@tmpVillage and tblNamuna9YrWise.N9_FYR=@tmpYear order by tblApplicationNew.App_srNo asc"
        Else
            If AllNondi = True Then
                ' The year test sits in the ON clause, so each village property appears exactly
                ' once per matching year record. A property with no record for that year appears
                ' with null N9 columns, unlike LoadNamuna9's query with no year test.
                tmpSql2023 = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on ((tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID) and (tblNamuna9YrWise.N9_FYR=@tmpYear)) where tblApplicationNew.App_Village=@tmpVillage order by tblApplicationNew.App_srNo asc"
            End If
        End If


        ConnectToDatabase()
        ' Removing every column lets binding generate one column per selected field. The indexes
        ' below follow the SELECT list: 0 ID, 1 App_srNo, 2 App_PropertyNo, 3 App_BhogwatdarName,
        ' 4 App_Name, 5 to 8 the N9 key fields, and 9 to 33 the amounts.
        dg1.Columns.Clear()

        adapter = New OleDbDataAdapter(tmpSql2023, cnn)

        dataSet = New DataSet()
        ' OleDb binds by position: the year comes first when it sits in the join (all properties),
        ' and after the village when it sits in the WHERE.
        If AllNondi = True Then adapter.SelectCommand.Parameters.AddWithValue("@tmpYear", tmpYear)
        adapter.SelectCommand.Parameters.AddWithValue("@tmpVillage", tmpvillage)
        If AllNondi = False Then adapter.SelectCommand.Parameters.AddWithValue("@tmpYear", tmpYear)
        ' Fill creates a table named tblNamuna9YrWise that the grid shows directly. Nulls are not
        ' turned into 0 here, so properties without a record show blank amount cells.
        adapter.Fill(dataSet, "tblNamuna9YrWise")
        dg1.DataSource = dataSet.Tables("tblNamuna9YrWise")

        dg1.Refresh()
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        With dg1
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            ' The hidden ID, the serial number and the property number come first. Column 3, the
            ' occupant name, is hidden and column 4, the owner name, is shown.
            .Columns(0).Visible = False
            .Columns(1).Visible = True
            .Columns(1).HeaderText = "अ.क्र."
            .Columns(1).Width = 30
            .Columns(1).ReadOnly = True

            .Columns(2).Visible = True
            .Columns(2).HeaderText = "मा.क्र."
            .Columns(2).DefaultCellStyle.Font = New Font(DefFont, 9, FontStyle.Regular)
            .Columns(2).Width = 60
            .Columns(2).ReadOnly = True

            .Columns(3).Visible = False

            .Columns(4).Visible = True
            .Columns(4).HeaderText = "मा.धारकाचे नाव"

            .Columns(4).ReadOnly = True
            .Columns(4).DefaultCellStyle.Font = New Font(DefFont, 10, FontStyle.Regular)
            .Columns(4).Width = 140

            ' Columns 5 to 8 are N9_ID, N9_VILLAGENAME, N9_FYR and N9_N8ID, which stay hidden.
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False


            ' All 25 amount columns are shown and styled alike. Later lines then hide some of
            ' them, which works because they run after this loop.
            For Jkl As Integer = 9 To 33
                .Columns(Jkl).Visible = True
                .Columns(Jkl).Width = 40
                .Columns(Jkl).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
            Next

            ' Headers are set in source-field order: each tax group runs arrears, current, total,
            ' and the house group also has a penalty column at 10.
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

            ' These are the three N9_*Toilet columns. Hiding them here overrides the loop above,
            ' while their headers are still set below.
            .Columns(28).Visible = False
            .Columns(29).Visible = False
            .Columns(30).Visible = False

            .Columns(28).HeaderText = "थकीत शौ.कर"
            .Columns(29).HeaderText = "चालू शौ.कर"
            .Columns(30).HeaderText = "एकूण शौ.कर"

            ' Columns 31 to 33 are N9_WarantFee, N9_NoticeFee and N9_AllTotal.
            .Columns(31).HeaderText = "वारंट फी"
            .Columns(32).HeaderText = "नोटीस फी"

            .Columns(33).HeaderText = "एकूण"

        End With

    End Sub


End Class
