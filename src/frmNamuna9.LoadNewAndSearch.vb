' Fills the grid dg1 with per-property rows from tblApplicationNew, left-joined to the year-wise
' amounts in tblNamuna9YrWise, for the year in cmbSal and the village in cmbVillage.
' LoadNamuna92023New binds a DataTable through the form's shared adapter and dataTable fields and
' then labels the columns by position. SearchData2020 also filters on the text in txtName, reads
' the rows itself into the grid's predefined columns, and sets missing amounts to zero. Both
' routines stop when no year is chosen. Both call ConnectToDatabase before using the shared cnn.
' The index-based column setup in each routine depends on the column order of its own SELECT.
Imports System.Data.OleDb

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When AllNondi is False, only the chosen year is shown. When it is True, the year filter is
    ''' dropped, so a property appears once for each of its records in any year, or once with null
    ''' amounts if it has none.
    ''' </summary>
    Private Sub LoadNamuna92023New(AllNondi As Boolean)
        Dim tmpSal2023_New As String = ""
        Dim tmpVillage As String = ""
        Dim cmd2020_New As OleDbCommand = Nothing
        Dim rs2020_New As OleDbDataReader = Nothing
        ' Without a year the method shows a message, moves focus back to cmbSal and returns before
        ' any query runs.
        If cmbSal.Text = "" Then
            MsgBox("कृपया नमुना ९ साठी साल निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली..")
            cmbSal.Focus()
            Exit Sub
        End If

        ' An empty village choice falls back to the first list entry. Setting SelectedIndex to 0
        ' throws ArgumentOutOfRangeException if the list is empty.
        If cmbVillage.SelectedIndex = -1 Or cmbVillage.Text = "" Then
            cmbVillage.SelectedIndex = 0
        End If

        tmpSal2023_New = cmbSal.Text
        tmpVillage = cmbVillage.Text

        ' The year test sits in the WHERE clause, so properties with no record for that year have
        ' null N9_FYR and are dropped, and the left join acts like an inner join.
        If AllNondi = False Then
            tmpSql2023 = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID where tblApplicationNew.App_Village=@tmpVillage and tblNamuna9YrWise.N9_FYR=@tmpSal order by tblApplicationNew.App_srNo asc"
        ElseIf AllNondi = True Then
            tmpSql2023 = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGWaterVishesh,tblNamuna9YrWise.N9_CHALUWaterVishesh,tblNamuna9YrWise.N9_TOTALWaterVishesh, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID where tblApplicationNew.App_Village=@tmpVillage order by tblApplicationNew.App_srNo asc"
        End If
        ConnectToDatabase()

        ' OleDb binds parameters by position, not by name, so the add order must follow the order
        ' of the placeholders in the SQL.
        adapter = New OleDbDataAdapter(tmpSql2023, cnn)
        adapter.SelectCommand.Parameters.Add(New OleDbParameter("@tmpVillage", tmpVillage))
        adapter.SelectCommand.Parameters.Add(New OleDbParameter("@tmpSal", tmpSal2023_New))
        dataTable = New DataTable()
        adapter.Fill(dataTable)
        ' Binding replaces whatever rows the grid showed, including rows added by SearchData2020.
        dg1.DataSource = dataTable
        dg1.Refresh()

        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        With dg1
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            ' These indexes follow the SELECT list: 0 ID, 1 serial, 2 property number, 3 the
            ' hidden App_BhogwatdarName, 4 App_Name, and 5–8 the keys of the year record.
            .Columns(0).Visible = False 'ID
            .Columns(1).Visible = True    'App_srNo
            .Columns(1).HeaderText = "अ.क्र."
            .Columns(1).Width = 30
            .Columns(2).Visible = True    'App_PropertyNo
            .Columns(2).HeaderText = "मा.क्र."
            .Columns(2).DefaultCellStyle.Font = New Font(DefFont, 9, FontStyle.Regular)
            .Columns(2).Width = 60
            .Columns(3).Visible = False
            .Columns(4).Visible = True    'App_Name
            .Columns(4).HeaderText = "मा.धारकाचे नाव"
            .Columns(4).DefaultCellStyle.Font = New Font(DefFont, 10, FontStyle.Regular)
            .Columns(4).Width = 140
            .Columns(5).Visible = False   'N9_ID
            .Columns(6).Visible = False   'N9_VILLAGENAME
            .Columns(7).Visible = False   'N9_FYR
            .Columns(8).Visible = False   'N9_N8ID
            ' Columns 9–33 are amounts. Each tax has a pending, current and total triple (the
            ' house tax also has a penalty at 10), followed by the warrant fee at 31, the notice
            ' fee at 32 and the overall total at 33.
            For i = 9 To 33
                .Columns(i).Visible = True
                .Columns(i).Width = 40
                .Columns(i).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
            Next i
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

            ' Hiding columns 28–30 has to come after the loop, which just made them visible, so
            ' the toilet-tax triple stays hidden even though it gets headers.
            .Columns(28).Visible = False

            .Columns(29).Visible = False

            .Columns(30).Visible = False

            .Columns(28).HeaderText = "थकीत शौ.कर"
            .Columns(29).HeaderText = "चालू शौ.कर"
            .Columns(30).HeaderText = "एकूण शौ.कर"

            .Columns(31).HeaderText = "वारंट फी"
            .Columns(32).HeaderText = "नोटीस फी"

            .Columns(33).HeaderText = "एकूण"
        End With
    End Sub

    ''' <summary>
    ''' Uses the same join, but when AllNondi is True the year goes into the ON clause. Every
    ''' property in the village then appears exactly once, with null amounts if it has no record for
    ''' that year.
    ''' </summary>
    Private Sub SearchData2020(AllNondi As Boolean)
        Dim tmpSal2023_New As String = ""
        Dim SelectString As String = ""
        Dim tmpVillage As String = ""
        Dim cmd2020_New As OleDbCommand = Nothing
        Dim rs2020_New As OleDbDataReader = Nothing
        ' The text is matched as a substring of the owner name, the App_BhogwatdarName or the
        ' property number.
        Dim SearchString As String = txtName.Text
        If cmbSal.Text = "" Then
            MsgBox("कृपया नमुना ९ साठी साल निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली..")
            cmbSal.Focus()
            Return
        End If

        If cmbVillage.SelectedIndex = -1 Or cmbVillage.Text = "" Then
            cmbVillage.SelectedIndex = 0
        End If
        tmpSal2023_New = cmbSal.Text
        tmpVillage = cmbVillage.Text

        If AllNondi = False Then
            ' With LIKE '%' + text + '%', an empty search box matches any non-null value, so only
            ' rows where all three fields are null drop out. This query and the one below omit the
            ' WaterVishesh columns.
            SelectString = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID where tblApplicationNew.App_Village=@tmpVillage and tblNamuna9YrWise.N9_FYR=@tmpSal and (tblApplicationNew.App_Name like '%' + @SearchString + '%' or tblApplicationNew.App_BhogwatdarName like '%' + @SearchString + '%'or tblApplicationNew.App_PropertyNo like '%' + @SearchString + '%') order by tblApplicationNew.App_srNo asc"
        ElseIf AllNondi = True Then
            ' This branch filters only by village and year and applies no text condition.
            SelectString = "Select tblApplicationNew.ID,tblApplicationNew.App_srNo,tblApplicationNew.App_PropertyNo,tblApplicationNew.App_BhogwatdarName,tblApplicationNew.App_Name,tblNamuna9YrWise.N9_ID,tblNamuna9YrWise.N9_VILLAGENAME,tblNamuna9YrWise.N9_FYR,tblNamuna9YrWise.N9_N8ID,tblNamuna9YrWise.N9_PENDINGGHAR,tblNamuna9YrWise.N9_DANDGHAR,tblNamuna9YrWise.N9_CHALUGHAR,tblNamuna9YrWise.N9_TOTALGHAR, tblNamuna9YrWise.N9_PENDINGDIWA,tblNamuna9YrWise.N9_CHALUDIWA,tblNamuna9YrWise.N9_TOTALDIWA, tblNamuna9YrWise.N9_PENDINGHELTH,tblNamuna9YrWise.N9_CHALUHELTH,tblNamuna9YrWise.N9_TOTALHELTH, tblNamuna9YrWise.N9_PENDINGWater,tblNamuna9YrWise.N9_CHALUWater,tblNamuna9YrWise.N9_TOTALWater, tblNamuna9YrWise.N9_PENDINGSafai,tblNamuna9YrWise.N9_CHALUSafail,tblNamuna9YrWise.N9_TOTALSafai, tblNamuna9YrWise.N9_PENDINGToilet,tblNamuna9YrWise.N9_CHALUToilet,tblNamuna9YrWise.N9_TOTALToilet, tblNamuna9YrWise.N9_WarantFee,tblNamuna9YrWise.N9_NoticeFee, tblNamuna9YrWise.N9_AllTotal from tblApplicationNew left join tblNamuna9YrWise on ((tblApplicationNew.ID=tblNamuna9YrWise.N9_N8ID) and (tblNamuna9YrWise.N9_FYR=@tmpSal)) where tblApplicationNew.App_Village=@tmpVillage order by tblApplicationNew.App_srNo asc"

        End If
        ConnectToDatabase()

        ' The command runs on the shared cnn, and ExecuteReader needs that connection open.
        cmd2020_New = New OleDbCommand(SelectString, cnn)

        ' All properties: the year sits in the join, before the village, and binds first.
        If AllNondi = True Then cmd2020_New.Parameters.Add(New OleDbParameter("@tmpSal", tmpSal2023_New))
        ' For AllNondi False, the placeholders appear as village, year, search, which matches the
        ' order from here on.
        cmd2020_New.Parameters.Add(New OleDbParameter("@tmpVillage", tmpVillage))
        cmd2020_New.Parameters.Add(New OleDbParameter("@tmpSal", tmpSal2023_New))
        cmd2020_New.Parameters.Add(New OleDbParameter("@SearchString", SearchString))

        rs2020_New = cmd2020_New.ExecuteReader()

        ' Holds 26 values, indexes 0–25, and the same array is refilled for every record.
        Dim row As Object() = New Object(25) {}
        ' Rows.Clear throws InvalidOperationException while the grid is data-bound. Clearing
        ' DataSource first also removes columns generated by an earlier binding, leaving the
        ' predefined columns that take these values by position.
        dg1.DataSource = Nothing
        dg1.Rows.Clear()
        Dim c As Integer = 0
        While rs2020_New.Read
            row(0) = rs2020_New("ID")
            row(1) = rs2020_New("App_srNo")
            row(2) = rs2020_New("App_PropertyNo")
            ' Grid column 3 takes App_Name; App_BhogwatdarName is read by the query but never
            ' shown.
            row(3) = rs2020_New("App_Name")
            If Not IsNumeric(rs2020_New("N9_PENDINGGHAR")) Or Not IsDBNull(rs2020_New("N9_PENDINGGHAR")) Then
                row(4) = rs2020_New("N9_PENDINGGHAR")
            Else
                row(4) = 0
            End If

            ' Indexes 4–25 follow the reader order: house penalty, current and total, then lamp,
            ' health, water, cleaning and toilet triples, then the two fees and the total.
            row(5) = rs2020_New("N9_DANDGHAR")
            row(6) = rs2020_New("N9_CHALUGHAR")
            row(7) = rs2020_New("N9_TOTALGHAR")
            row(8) = rs2020_New("N9_PENDINGDIWA")
            row(9) = rs2020_New("N9_CHALUDIWA")
            row(10) = rs2020_New("N9_TOTALDIWA")

            row(11) = rs2020_New("N9_PENDINGHELTH")
            row(12) = rs2020_New("N9_CHALUHELTH")
            row(13) = rs2020_New("N9_TOTALHELTH")

            row(14) = rs2020_New("N9_PENDINGWater")
            row(15) = rs2020_New("N9_CHALUWater")
            row(16) = rs2020_New("N9_TOTALWater")

            row(17) = rs2020_New("N9_PENDINGSafai")
            row(18) = rs2020_New("N9_CHALUSafail")
            row(19) = rs2020_New("N9_TOTALSafai")

            row(20) = rs2020_New("N9_PENDINGToilet")
            row(21) = rs2020_New("N9_CHALUToilet")
            row(22) = rs2020_New("N9_TOTALToilet")
            row(23) = rs2020_New("N9_WarantFee")
            row(24) = rs2020_New("N9_NoticeFee")

            row(25) = rs2020_New("N9_AllTotal")

            Dim RowSelect As Boolean = True
            ' A null N9_ID means the left join found no record for the chosen year. This happens
            ' only in the AllNondi True query, where the year is part of the join.
            If IsDBNull(rs2020_New("N9_ID")) Then
                RowSelect = False
            Else
                RowSelect = True
            End If
            ' Every amount that is null or non-numeric becomes 0. For example, a property with no
            ' record for the year shows 0 in all of columns 4–25.
            For i = 4 To 25
                If IsDBNull(row(i)) Or Not IsNumeric(row(i)) Then
                    row(i) = 0
                End If

            Next
            ' When checked, only properties without a record for the year are added, in red.
            ' Otherwise every record is added in black. Since the grid was cleared, c is always
            ' the index of the row just added.
            If cbShowAllNondi.Checked = True Then
                If RowSelect = False Then
                    dg1.Rows.Add(row)
                    dg1.Rows(c).DefaultCellStyle.ForeColor = Color.Red
                    c = c + 1
                Else
                End If
            Else
                dg1.Rows.Add(row)
                dg1.Rows(c).DefaultCellStyle.ForeColor = Color.Black
                c = c + 1
            End If

        End While

        dg1.Refresh()

        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        With dg1

            ' The predefined layout shows the toilet triple at 20–22 and hides the fees and total
            ' at 23–25, which is the reverse of the bound layout in LoadNamuna92023New.
            .Columns(0).Visible = False
            .Columns(20).Visible = True
            .Columns(21).Visible = True
            .Columns(22).Visible = True
            .Columns(23).Visible = False
            .Columns(24).Visible = False
            .Columns(25).Visible = False

            .Columns(1).Width = 40
            .Columns(2).Width = 50
            .Columns(3).Width = 140

            ' Serial number, property number and name are read-only, while the amount columns stay
            ' editable.
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True

            .Columns(0).DefaultCellStyle.Font = New Font("Arial", 10, FontStyle.Regular)
            .Columns(1).DefaultCellStyle.Font = New Font("Arial", 10, FontStyle.Regular)
            .Columns(3).DefaultCellStyle.Font = New Font(DefFont, 10, FontStyle.Regular)

            ' The ColSelect column is shown only in all-properties mode.
            If AllNondi = False Then
                .Columns("ColSelect").Visible = False
            Else
                .Columns("ColSelect").Visible = True
            End If
            ' This loop runs to 28, past the last filled value at 25, so it also styles predefined
            ' columns that get no value from the reader.
            For i = 4 To 28

                .Columns(i).Width = 40
                .Columns(i).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)

            Next
            ' Set after the loop so that, if ColSelect lies between 4 and 28, its width of 20
            ' replaces the 40 the loop gave it.
            .Columns("ColSelect").Width = 20
        End With
        ' Column 26 is the first column after the 26 filled values and is left editable.
        dg1.Columns(26).ReadOnly = False
    End Sub

End Class
