' Writes yearly register rows into tblNamuna9YrWise from the household rows in tblApplicationNew,
' for the village and year picked on the form. One path reads the village's rows into parallel
' arrays and then inserts them one command at a time. Two paths copy the whole village with a
' single INSERT ... SELECT run by the database, and one copies only the rows ticked in dg1. Every
' path gets a village id from CheckFieldDataWithVar, calls ConnectToDatabase before building a
' command on cnn, and closes or disconnects afterwards. Nothing in these methods deletes rows, so
' each run adds to whatever tblNamuna9YrWise already holds.
Imports System.Data.OleDb
Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the register client side: it validates the village, counts and reads that village's
    ''' application rows into parallel arrays, then issues one INSERT per row. pb1 jumps from 1
    ''' straight to 100 at the end and stays at 1 when the village check fails.
    ''' </summary>
    Private Sub MakeNamuna9()
        pb1.Value = 1
        Dim strSQL As String = ""
        ' Text typed into the combo that matches no list item leaves SelectedIndex at -1, so it is
        ' rejected the same as an empty box; Or evaluates both tests, which does no harm here.
        If cmbN9Gao.Text = "" Or cmbN9Gao.SelectedIndex = -1 Then
            MsgBox("कृपया गाव निवडा!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            cmbN9Gao.Focus()
        Else
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            '@ नमुना ९ बनविण्यासाठी....
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            Dim intTmpGaoID As Integer = CheckFieldDataWithVar("tblVillageMaster", "Village_ID", " where Village_Name=@tmpVillage", EncodeString(cmbN9Gao.Text), "")
            ' The village id lookup receives the EncodeString form of the name, while the count
            ' and the SELECT below filter App_Village with the combo text unchanged; the year is
            ' taken from cmbSalAdd as plain text.
            Dim tmpFYR As String = cmbSalAdd.Text
            ' Rows are read in ascending id order, so array slot 0 holds the lowest id and the
            ' inserts follow that same order.
            strSQL = "Select " &
                     "id," &
                     "App_Village," &
                     "App_WaterConnection," &
                     "App_WaterConnection1," &
                     "App_17_Total1," &
                     "App_18_Total1," &
                     "App_19_total1," &
                     "App_20_total1," &
                     "App_20_total1_1," &
                     "App_SafaiKarChalu," &
                     "App_LatrinKarChalu," &
                     "App_21_Total1 " &
                     "from tblApplicationNew where App_Village=@tmpVillage order by id asc"

            ' ReDim x(n) makes n + 1 slots, so one is taken off the count: 5 matching rows give
            ' upper bound 4 and arrays of length 5. With no rows the bound is -1, every array is
            ' empty and the insert loop does not run.
            Dim intTmpTotalRec As Integer = CheckTotalRecordsWithVar(strSQL, "tblApplicationNew", cmbN9Gao.Text, "") - 1
            Dim tmpcmbN9Gao As String = cmbN9Gao.Text

            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            '@ 'नमुना ५ मधील किती घर आहेत हे मोजणी करुन अ‍ॅरे भरुन घेतला आहे,,,
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            Dim InttmpID() As Integer, tmpTmpApp_VillageName(), tmpTmpcmbN9GaoASCID As String
            ' The value arrays are String, so the 0 stored for a NULL column becomes "0" and the
            ' FormatNumber results stay as text until they are bound as parameters.
            Dim tmpTmpApp_WaterConnection(), tmpTmpApp_WaterConnection1() As String
            Dim tmpApp_17_Total11(), tmpApp_18_Total11() As String
            Dim tmpApp_19_total11(), tmpApp_20_total11() As String
            Dim tmpApp_20_total1_11(), tmpApp_SafaiKarChalu1() As String
            Dim tmpApp_LatrinKarChalu11(), tmpApp_21_Total11() As String
            'Instantiate the value of these arrays to their maximum
            ReDim InttmpID(intTmpTotalRec), tmpTmpApp_VillageName(intTmpTotalRec)
            tmpTmpcmbN9GaoASCID = intTmpGaoID
            ReDim tmpTmpApp_WaterConnection(intTmpTotalRec), tmpTmpApp_WaterConnection1(intTmpTotalRec)
            ReDim tmpApp_17_Total11(intTmpTotalRec), tmpApp_18_Total11(intTmpTotalRec)
            ReDim tmpApp_19_total11(intTmpTotalRec), tmpApp_20_total11(intTmpTotalRec)
            ReDim tmpApp_20_total1_11(intTmpTotalRec), tmpApp_SafaiKarChalu1(intTmpTotalRec)
            ReDim tmpApp_LatrinKarChalu11(intTmpTotalRec), tmpApp_21_Total11(intTmpTotalRec)

            Dim cmd As System.Data.OleDb.OleDbCommand = Nothing
            Dim dr As System.Data.OleDb.OleDbDataReader = Nothing

            ' Commands run on cnn, so ConnectToDatabase is called before each command is built.
            Call ConnectToDatabase()
            cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
            ' OleDb binds parameters by position; this query has one placeholder, so the single
            ' value fills @tmpVillage.
            cmd.Parameters.Add(New OleDb.OleDbParameter("@tmpVillage", tmpcmbN9Gao))
            dr = cmd.ExecuteReader()
            intTmpTotalRec = 0
            ' The arrays were sized from the earlier count, so this loop relies on the reader
            ' returning no more rows than were counted; intTmpTotalRec now serves as the write
            ' index.
            Do While dr.Read()
                InttmpID(intTmpTotalRec) = dr("ID")
                tmpTmpApp_VillageName(intTmpTotalRec) = dr("App_Village")
                ' A NULL column is stored as 0, so every insert gets a value for every field.
                If IsDBNull(dr("App_WaterConnection")) Then
                    tmpTmpApp_WaterConnection(intTmpTotalRec) = 0
                Else
                    tmpTmpApp_WaterConnection(intTmpTotalRec) = dr("App_WaterConnection")
                End If
                If IsDBNull(dr("App_WaterConnection1")) Then
                    tmpTmpApp_WaterConnection1(intTmpTotalRec) = 0
                Else
                    tmpTmpApp_WaterConnection1(intTmpTotalRec) = dr("App_WaterConnection1")
                End If
                ' App_17, App_18 and App_19 totals end up in the GHAR, DIWA and HELTH column pairs
                ' of the register.
                If IsDBNull(dr("App_17_Total1")) Then
                    tmpApp_17_Total11(intTmpTotalRec) = 0
                Else
                    ' FormatNumber with 0 digits gives a whole number as text, plus any group
                    ' separator the regional settings apply, e.g. 1234.6 becomes "1,235" under
                    ' en-US settings; the two water connection columns above are copied without
                    ' this formatting.
                    tmpApp_17_Total11(intTmpTotalRec) = FormatNumber(dr("App_17_Total1"), 0)
                End If
                If IsDBNull(dr("App_18_Total1")) Then
                    tmpApp_18_Total11(intTmpTotalRec) = 0
                Else
                    tmpApp_18_Total11(intTmpTotalRec) = FormatNumber(dr("App_18_Total1"), 0)
                End If

                If IsDBNull(dr("App_19_total1")) Then
                    tmpApp_19_total11(intTmpTotalRec) = 0
                Else
                    tmpApp_19_total11(intTmpTotalRec) = FormatNumber(dr("App_19_total1"), 0)
                End If

                If IsDBNull(dr("App_20_total1")) Then
                    tmpApp_20_total11(intTmpTotalRec) = 0
                Else
                    tmpApp_20_total11(intTmpTotalRec) = FormatNumber(dr("App_20_total1"), 0)
                End If
                ' App_20_total1_1 fills the N9_CHALUWaterVishesh and N9_TOTALWaterVishesh pair,
                ' while App_20_total1 fills the plain Water pair.
                If IsDBNull(dr("App_20_total1_1")) Then
                    tmpApp_20_total1_11(intTmpTotalRec) = 0
                Else
                    tmpApp_20_total1_11(intTmpTotalRec) = FormatNumber(dr("App_20_total1_1"), 0)
                End If
                ' App_SafaiKarChalu and App_LatrinKarChalu fill the Safai and Toilet pairs.
                If IsDBNull(dr("App_SafaiKarChalu")) Then
                    tmpApp_SafaiKarChalu1(intTmpTotalRec) = 0
                Else
                    tmpApp_SafaiKarChalu1(intTmpTotalRec) = FormatNumber(dr("App_SafaiKarChalu"), 0)
                End If

                If IsDBNull(dr("App_LatrinKarChalu")) Then
                    tmpApp_LatrinKarChalu11(intTmpTotalRec) = 0
                Else
                    tmpApp_LatrinKarChalu11(intTmpTotalRec) = FormatNumber(dr("App_LatrinKarChalu"), 0)
                End If

                If IsDBNull(dr("App_21_Total1")) Then
                    tmpApp_21_Total11(intTmpTotalRec) = 0
                Else
                    tmpApp_21_Total11(intTmpTotalRec) = FormatNumber(dr("App_21_Total1"), 0)
                End If
                intTmpTotalRec += 1
            Loop
            cmd = Nothing
            strSQL = Nothing
            ' The read connection is closed before the insert loop, which then opens and closes
            ' cnn once per row.
            If cnn.State = ConnectionState.Open Then cnn.Close()
            intTmpTotalRec = 0

            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            '@ INSERT RECORDS IN tblNamuna9YrWise
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            Dim tmpN9_N8ID As String = ""
            Dim tmpCreatedDate As Date

            strSQL = ""
            ' Only the date part of now is kept, so every row written in one run gets the same
            ' N9_ISLastUpdated value.
            tmpCreatedDate = Date.Now.Date
            ' InttmpID.Length equals the number of counted rows, so one insert runs for each
            ' application row read.
            For intLoopIndex As Integer = 0 To InttmpID.Length - 1    'कारण धड रेकॉर्ड आहेत तेवढ्यांसाठी
                ' N9_ID comes from CheckTotalRecords on tblNamuna9YrWise and is asked for again on
                ' every pass, after the previous pass's insert has run.
                Dim intTmpTmpID As Integer = CheckTotalRecords("Select * from tblNamuna9YrWise", "tblNamuna9YrWise")
                ' The 23 placeholders use 16 distinct names: each total name appears twice so the
                ' same figure lands in both the CHALU and TOTAL column of its pair, and
                ' App_21_Total1 alone fills N9_AllTotal.
                strSQL = "Insert into tblNamuna9YrWise " &
                         "(N9_ID," &
                         "N9_VILLAGEID," &
                         "N9_VILLAGENAME," &
                         "N9_FYR," &
                         "N9_N8ID," &
                         "N9_WATERCON," &
                         "N9_WATERCON1," &
                         "N9_CHALUGHAR," &
                         "N9_TOTALGHAR," &
                         "N9_CHALUDIWA," &
                         "N9_TOTALDIWA," &
                         "N9_CHALUHELTH," &
                         "N9_TOTALHELTH," &
                         "N9_CHALUWater," &
                         "N9_TOTALWater," &
                         "N9_CHALUWaterVishesh," &
                         "N9_TOTALWaterVishesh," &
                         "N9_CHALUSafail," &
                         "N9_TOTALSafai," &
                         "N9_CHALUToilet," &
                         "N9_TOTALToilet," &
                         "N9_AllTotal," &
                         "N9_ISLastUpdated)" &
                         "values(@tmpID,@tmpVillageID,@App_Village,@tmpFYR,@ID,@App_WaterConnection,@App_WaterConnectionVishesh," &
                         "@App_17_Total1,@App_17_Total1,@App_18_Total1,@App_18_Total1,@App_19_total1,@App_19_total1,@App_20_total1," &
                         "@App_20_total1,@App_20_total1_1,@App_20_total1_1,@App_SafaiKarChalu,@App_SafaiKarChalu,@App_LatrinKarChalu," &
                         "@App_LatrinKarChalu,@App_21_Total1,@tmpDate)"

                Call ConnectToDatabase()
                cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
                With cmd.Parameters
                    ' Each distinct name is added once, in the order it first appears in the
                    ' VALUES list; keep that order if the column list changes.
                    .Add(New OleDb.OleDbParameter("@tmpID", intTmpTmpID))
                    .Add(New OleDb.OleDbParameter("@tmpVillageID", intTmpGaoID))
                    .Add(New OleDb.OleDbParameter("@App_Village", tmpTmpApp_VillageName(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@tmpFYR", tmpFYR))
                    ' N9_N8ID keeps the tblApplicationNew id, tying each register row to its
                    ' source row.
                    .Add(New OleDb.OleDbParameter("@ID", InttmpID(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_WaterConnection", tmpTmpApp_WaterConnection(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_WaterConnectionVishesh", tmpTmpApp_WaterConnection1(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_17_Total1", tmpApp_17_Total11(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_18_Total1", tmpApp_18_Total11(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_19_total1", tmpApp_19_total11(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_20_total1", tmpApp_20_total11(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_20_total1_1", tmpApp_20_total1_11(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_SafaiKarChalu", tmpApp_SafaiKarChalu1(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_LatrinKarChalu", tmpApp_LatrinKarChalu11(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@App_21_Total1", tmpApp_21_Total11(intLoopIndex)))
                    .Add(New OleDb.OleDbParameter("@tmpDate", tmpCreatedDate))
                End With
                cmd.ExecuteNonQuery()
                cmd = Nothing
                If cnn.State = ConnectionState.Open Then cnn.Close()
            Next
            ' No transaction wraps the loop, so if one insert throws, the rows written on earlier
            ' passes remain and later ones are not written.
            DisconnectDatabase()
            pb1.Value = 100
            MsgBox("नमुना ९ बनविण्यात आला आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
            ' Disabling the button after success keeps a second click from adding the same rows
            ' again while it stays disabled.
            btnMakeAndSaveN9.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the same register in one INSERT ... SELECT run by the database, without reading rows
    ''' into the client. Here N9_ID is a computed row number, N9_Sut is set to 0, and only the
    ''' App_20_total1_1, App_SafaiKarChalu and App_LatrinKarChalu pairs turn NULL into 0; other NULL
    ''' columns pass through as NULL.
    ''' </summary>
    Private Sub MakeNamuna92023()
        pb1.Value = 1
        Dim strSQL As String = ""
        If cmbN9Gao.Text = "" Or cmbN9Gao.SelectedIndex = -1 Then
            MsgBox("कृपया गाव निवडा!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            cmbN9Gao.Focus()
        Else
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            '@ नवीन पद्धतीने नमुना ९ बनविणे...
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            Dim tmpcmbN9Gao As String = cmbN9Gao.Text
            Dim intTmpGaoID As Integer = CheckFieldDataWithVar("tblVillageMaster", "Village_ID", " where Village_Name=@tmpVillage", EncodeString(cmbN9Gao.Text), "")
            Dim tmpVillageID As String = intTmpGaoID
            Dim tmpFYR As String = cmbSalAdd.Text
            Dim tmpDateCreated As Date = Date.Now.Date
            Dim cmd As System.Data.OleDb.OleDbCommand = Nothing

            ' The RowNumber subquery counts every tblApplicationNew row with an id up to the
            ' current one, across all villages: with ids 3, 7 and 9 in the table and id 7 in the
            ' chosen village, that row gets N9_ID 2.
            strSQL = "INSERT INTO tblNamuna9YrWise (N9_ID,N9_VILLAGEID,N9_VILLAGENAME,N9_FYR,N9_N8ID,N9_WATERCON,N9_WATERCON1, " &
                     "N9_CHALUGHAR,N9_TOTALGHAR,N9_CHALUDIWA,N9_TOTALDIWA,N9_CHALUHELTH,N9_TOTALHELTH,N9_CHALUWater,N9_TOTALWater,N9_CHALUWaterVishesh,N9_TOTALWaterVishesh," &
                     "N9_CHALUSafail,N9_TOTALSafai,N9_CHALUToilet,N9_TOTALToilet,N9_AllTotal,N9_ISLastUpdated,N9_Sut) SELECT " &
                     "(SELECT COUNT(*) FROM tblApplicationNew AS sub WHERE sub.id <= tblApplicationNew.id) AS RowNumber,  " &
                     "@tmpVillageID,@App_Village,@tmpFYR,tblApplicationNew.id,tblApplicationNew.App_WaterConnection,tblApplicationNew.App_WaterConnection1, " &
                     "tblApplicationNew.App_17_Total1,tblApplicationNew.App_17_Total1,tblApplicationNew.App_18_Total1,tblApplicationNew.App_18_Total1, " &
                     "tblApplicationNew.App_19_total1,tblApplicationNew.App_19_total1,tblApplicationNew.App_20_total1,tblApplicationNew.App_20_total1, " &
                     "IIF(tblApplicationNew.App_20_total1_1 IS NULL,0,tblApplicationNew.App_20_total1_1) AS App_20_total1_1,IIF(tblApplicationNew.App_20_total1_1 IS NULL,0,tblApplicationNew.App_20_total1_1) AS App_20_total1_2, " &
                    "IIF(tblApplicationNew.App_SafaiKarChalu IS NULL,0,tblApplicationNew.App_SafaiKarChalu) As App_SafaiKarChalu,IIF(tblApplicationNew.App_SafaiKarChalu IS NULL,0,tblApplicationNew.App_SafaiKarChalu) As App_SafaiKarChalu1, " &
                    "IIf(tblApplicationNew.App_LatrinKarChalu Is NULL, 0, tblApplicationNew.App_LatrinKarChalu) As App_LatrinKarChalu,IIf(tblApplicationNew.App_LatrinKarChalu Is NULL, 0, tblApplicationNew.App_LatrinKarChalu) As App_LatrinKarChalu1," &
                     "tblApplicationNew.App_21_Total1,@tmpDate,0 FROM tblApplicationNew where tblApplicationNew.App_Village=@tmpVillage " &
                     "order by id asc"
            Call ConnectToDatabase()
            cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
            ' Binding is by position, so these five values fill @tmpVillageID, @App_Village,
            ' @tmpFYR, @tmpDate and the WHERE @tmpVillage in that order; the second entry is named
            ' @tmpVillage but supplies the name written to N9_VILLAGENAME.
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@tmpVillageID", intTmpGaoID))
                .Add(New OleDb.OleDbParameter("@tmpVillage", tmpcmbN9Gao))
                .Add(New OleDb.OleDbParameter("@tmpFYR", tmpFYR))
                .Add(New OleDb.OleDbParameter("@tmpDate", tmpDateCreated))
                .Add(New OleDb.OleDbParameter("@tmpVillage", tmpcmbN9Gao))
            End With
            ' N9_ID comes from the subquery, not from the ORDER BY; a village with no matching
            ' rows inserts nothing and still reaches the success message.
            cmd.ExecuteNonQuery()
            cmd = Nothing
            strSQL = Nothing
            If cnn.State = ConnectionState.Open Then cnn.Close()
            Call DisconnectDatabase()
            pb1.Value = 100
            MsgBox("नमुना ९ बनविण्यात आला आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
            btnMakeAndSaveN9.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Adds to the register only the application rows ticked in dg1, using the village in
    ''' cmbVillage and the year in cmbSal rather than the combos the other builders read. It does
    ''' not check the village selection, move pb1 or disable btnMakeAndSaveN9, and N9_Sut is not
    ''' written.
    ''' </summary>
    Private Sub MakeNamuna92023ToAddRecordsFromNamuna8()
        '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
        '@ चेक केलेल्या रेकॉर्डचा ID खाली आहे
        '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
        Dim strSQL As String = ""
        Dim tmpSelectedRecID As String = ""
        ' Builds a comma list of ids from column 0 of every ticked row, e.g. ticks on rows holding
        ' 12 and 15 give "12,15"; a check cell whose value is still Nothing does not compare as
        ' True, so that row is skipped.
        For Each row As DataGridViewRow In dg1.Rows
            ' UpdateCellValue has the grid refresh its display of column 35 in this row before the
            ' cells are read.
            dg1.UpdateCellValue(35, row.Index)
            ' Cells(0).Value is converted to Integer, so each list entry holds only digits; a
            ' value that cannot convert throws InvalidCastException and ends the method.
            Dim tmpid As Integer = row.Cells(0).Value
            If row.Cells("ColCB").Value = True Then
                If Not Len(tmpSelectedRecID.ToString) > 0 Then
                    tmpSelectedRecID = tmpid
                Else
                    tmpSelectedRecID += "," & tmpid
                End If
            End If
        Next
        ' With nothing ticked the method stops before any database work and sets the cursor back
        ' to the arrow.
        If tmpSelectedRecID.ToString = "" Then
            Me.Cursor = Cursors.Arrow
            MsgBox("कृपया मालमता धारक निवडा, अथवा पुढे जातां येणार नाही, धन्यवाद!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
            Exit Sub
        End If

        ' The village lookup again uses the EncodeString form, while the WHERE clause below
        ' compares App_Village with the raw combo text.
        Dim tmpcmbVillage As String = cmbVillage.Text
        Dim intTmpGaoID As Integer = CheckFieldDataWithVar("tblVillageMaster", "Village_ID", " where Village_Name=@tmpVillage", EncodeString(cmbVillage.Text), "")
        Dim tmpVillageID As String = intTmpGaoID
        Dim tmpFYR As String = cmbSal.Text
        Dim tmpCreatedDate As Date = Date.Now.Date
        '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
        '@ नवीन रेकॉर्ड समाविष्ठ करण्यासाठी Query
        '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
        strSQL = "INSERT INTO tblNamuna9YrWise (N9_ID,N9_VILLAGEID,N9_VILLAGENAME,N9_FYR,N9_N8ID,N9_WATERCON,N9_WATERCON1, " &
                "N9_CHALUGHAR,N9_TOTALGHAR,N9_CHALUDIWA,N9_TOTALDIWA,N9_CHALUHELTH,N9_TOTALHELTH,N9_CHALUWater,N9_TOTALWater,N9_CHALUWaterVishesh,N9_TOTALWaterVishesh," &
                "N9_CHALUSafail,N9_TOTALSafai,N9_CHALUToilet,N9_TOTALToilet,N9_AllTotal,N9_ISLastUpdated) SELECT " &
                "(SELECT COUNT(*) FROM tblApplicationNew AS sub WHERE sub.id <= tblApplicationNew.id) AS RowNumber,  " &
                "@tmpVillageID,@App_Village,@tmpFYR,tblApplicationNew.id,tblApplicationNew.App_WaterConnection,tblApplicationNew.App_WaterConnection1, " &
                "tblApplicationNew.App_17_Total1,tblApplicationNew.App_17_Total1,tblApplicationNew.App_18_Total1,tblApplicationNew.App_18_Total1, " &
                "tblApplicationNew.App_19_total1,tblApplicationNew.App_19_total1,tblApplicationNew.App_20_total1,tblApplicationNew.App_20_total1, " &
                "IIF(tblApplicationNew.App_20_total1_1 IS NULL,0,tblApplicationNew.App_20_total1_1) AS App_20_total1_1,IIF(tblApplicationNew.App_20_total1_1 IS NULL,0,tblApplicationNew.App_20_total1_1) AS App_20_total1_2, " &
                "IIF(tblApplicationNew.App_SafaiKarChalu IS NULL,0,tblApplicationNew.App_SafaiKarChalu) As App_SafaiKarChalu,IIF(tblApplicationNew.App_SafaiKarChalu IS NULL,0,tblApplicationNew.App_SafaiKarChalu) As App_SafaiKarChalu1, " &
                "IIf(tblApplicationNew.App_LatrinKarChalu Is NULL, 0, tblApplicationNew.App_LatrinKarChalu) As App_LatrinKarChalu,IIf(tblApplicationNew.App_LatrinKarChalu Is NULL, 0, tblApplicationNew.App_LatrinKarChalu) As App_LatrinKarChalu1," &
                "tblApplicationNew.App_21_Total1,@tmpDate FROM tblApplicationNew where (tblApplicationNew.id IN (" & tmpSelectedRecID & ")) and  " &
                "(tblApplicationNew.App_Village=@tmpVillage)  " &
                "order by id asc"
        ' The id list is placed into the IN clause as text while village, year and date go in as
        ' parameters; both filters must hold, so a ticked id from another village is not inserted,
        ' and N9_ID is again the row number over the whole of tblApplicationNew.
        Call ConnectToDatabase()
        ' Using disposes the command even if ExecuteNonQuery throws; the five values bind by
        ' position exactly as in MakeNamuna92023, and the message follows whatever number of rows
        ' was inserted.
        Using cmd As New OleDb.OleDbCommand(strSQL, cnn)
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@tmpVillageID", intTmpGaoID))
                .Add(New OleDb.OleDbParameter("@tmpVillage", tmpcmbVillage))
                .Add(New OleDb.OleDbParameter("@tmpFYR", tmpFYR))
                .Add(New OleDb.OleDbParameter("@tmpDate", tmpCreatedDate))
                .Add(New OleDb.OleDbParameter("@tmpVillage", tmpcmbVillage))
            End With
            cmd.ExecuteNonQuery()
            MsgBox("नमुना 8 मधील नवीन नोंदी समाविष्ठ करण्यात आल्या आहेत, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")

        End Using
        strSQL = Nothing
        ' The connection is released only when it is still open.
        If cnn.State = ConnectionState.Open Then DisconnectDatabase()

    End Sub

    ''' <summary>
    ''' Runs the same single INSERT ... SELECT as MakeNamuna92023 but with no IIF, so every NULL
    ''' source column stays NULL in the register, and N9_Sut is not written.
    ''' </summary>
    Private Sub MakeNamuna92023_1()
        pb1.Value = 1
        Dim strSQL As String = ""
        If cmbN9Gao.Text = "" Or cmbN9Gao.SelectedIndex = -1 Then
            MsgBox("कृपया गाव निवडा!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            cmbN9Gao.Focus()
        Else
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            '@ नवीन पद्धतीने नमुना ९ बनविणे...
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            Dim tmpcmbN9Gao As String = cmbN9Gao.Text
            Dim intTmpGaoID As Integer = CheckFieldDataWithVar("tblVillageMaster", "Village_ID", " where Village_Name=@tmpVillage", EncodeString(cmbN9Gao.Text), "")
            Dim tmpVillageID As String = intTmpGaoID
            Dim tmpFYR As String = cmbSalAdd.Text
            Dim tmpDateCreated As Date = Date.Now.Date
            Dim cmd As System.Data.OleDb.OleDbCommand = Nothing

            ' The column list and the SELECT list must line up one to one: each total is selected
            ' twice to fill its CHALU and TOTAL pair, and the row number again counts ids across
            ' all villages.
            strSQL = "INSERT INTO tblNamuna9YrWise (N9_ID,N9_VILLAGEID,N9_VILLAGENAME,N9_FYR,N9_N8ID,N9_WATERCON,N9_WATERCON1, " &
                     "N9_CHALUGHAR,N9_TOTALGHAR,N9_CHALUDIWA,N9_TOTALDIWA,N9_CHALUHELTH,N9_TOTALHELTH,N9_CHALUWater,N9_TOTALWater,N9_CHALUWaterVishesh,N9_TOTALWaterVishesh," &
                     "N9_CHALUSafail,N9_TOTALSafai,N9_CHALUToilet,N9_TOTALToilet,N9_AllTotal,N9_ISLastUpdated) SELECT " &
                     "(SELECT COUNT(*) FROM tblApplicationNew AS sub WHERE sub.id <= tblApplicationNew.id) AS RowNumber,  " &
                     "@tmpVillageID,@App_Village,@tmpFYR,tblApplicationNew.id,tblApplicationNew.App_WaterConnection,tblApplicationNew.App_WaterConnection1, " &
                     "tblApplicationNew.App_17_Total1,tblApplicationNew.App_17_Total1,tblApplicationNew.App_18_Total1,tblApplicationNew.App_18_Total1, " &
                     "tblApplicationNew.App_19_total1,tblApplicationNew.App_19_total1,tblApplicationNew.App_20_total1,tblApplicationNew.App_20_total1, " &
                     "tblApplicationNew.App_20_total1_1,tblApplicationNew.App_20_total1_1,tblApplicationNew.App_SafaiKarChalu,tblApplicationNew.App_SafaiKarChalu, " &
                     "tblApplicationNew.App_LatrinKarChalu,tblApplicationNew.App_LatrinKarChalu,tblApplicationNew.App_21_Total1,@tmpDate FROM tblApplicationNew " &
                     "where tblApplicationNew.App_Village=@tmpVillage order by id asc"
            Call ConnectToDatabase()
            cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
            ' Five values for five placeholders, bound by position, so the second one fills
            ' @App_Village.
            With cmd.Parameters
                .Add(New OleDb.OleDbParameter("@tmpVillageID", intTmpGaoID))
                .Add(New OleDb.OleDbParameter("@tmpVillage", tmpcmbN9Gao))
                .Add(New OleDb.OleDbParameter("@tmpFYR", tmpFYR))
                .Add(New OleDb.OleDbParameter("@tmpDate", tmpDateCreated))
                .Add(New OleDb.OleDbParameter("@tmpVillage", tmpcmbN9Gao))
            End With
            ' A village with no applications inserts nothing, yet the success message and the
            ' button disable still follow.
            cmd.ExecuteNonQuery()
            cmd = Nothing
            strSQL = Nothing
            If cnn.State = ConnectionState.Open Then cnn.Close()
            Call DisconnectDatabase()
            pb1.Value = 100
            MsgBox("नमुना ९ बनविण्यात आला आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
            btnMakeAndSaveN9.Enabled = False
        End If
    End Sub


End Class
