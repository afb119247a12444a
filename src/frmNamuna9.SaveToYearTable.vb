' Copies the amounts shown in grid dg1 into the year-wise table tblNamuna9YrWise, for the year in
' cmbSal and the village in cmbVillage. For each row it handles, it first checks whether a record
' for that row's ID and year already exists. If one exists, it runs an Update with the row's 25
' amounts. If none exists and the row's ColSelect box is ticked, it runs an Insert that also pulls
' an ID, the village ID and a water-connection value from helper lookups. All commands run on the
' shared connection cnn, opened at the start and closed at the end.
Imports System.Data.OleDb
Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When UpdateAllMode is False, only rows whose ColEditMode cell holds "True" are saved; when
    ''' it is True, every grid row is saved whatever its flag.
    ''' </summary>
    Private Sub UpdateNamuna9ToNewTable(ByVal UpdateAllMode As Boolean)
        Me.Cursor = Cursors.WaitCursor
        Dim strsql As String = ""
        Dim cmd As OleDbCommand
        ' These 25 amounts are declared once and reused for every row; each row overwrites all of
        ' them before they are used, so no value carries over from one row to the next.
        Dim aa1 As Double = 0
        Dim aa2 As Double = 0
        Dim aa3 As Double = 0
        Dim aa4 As Double = 0
        Dim aa5 As Double = 0
        Dim aa6 As Double = 0
        Dim aa7 As Double = 0
        Dim aa8 As Double = 0
        Dim aa9 As Double = 0
        Dim aa10 As Double = 0
        Dim aa11 As Double = 0
        Dim aa12 As Double = 0
        Dim aa13 As Double = 0
        Dim aa14 As Double = 0
        Dim aa15 As Double = 0
        Dim aa16 As Double = 0
        Dim aa17 As Double = 0
        Dim aa18 As Double = 0
        Dim aa19 As Double = 0
        Dim aa20 As Double = 0
        Dim aa21 As Double = 0
        Dim aa22 As Double = 0
        Dim aa23 As Double = 0
        Dim aa24 As Double = 0
        Dim aa25 As Double = 0

        ' Only the date part is kept, so the stored last-updated value has no time of day.
        Dim isLastUpdated As DateTime = Date.Now.Date
        Dim iDVal As Integer = 0
        Dim bUpdateMode As Boolean = True
        ' Each reader and command below relies on cnn being open from this call.
        Call ConnectToDatabase()
        For Each dr As DataGridViewRow In dg1.Rows
            If UpdateAllMode = False Then

                ' The flag is compared with the string "True", so a row is saved here only when
                ' that cell's value converts to exactly that text.
                If dr.Cells("ColEditMode").Value = "True" Then
                    ' This existence check matches only on the ColID cell and the year; the year
                    ' goes in as a parameter, while the ID is joined into the SQL text.
                    Dim SQLTempCheck As String = "Select * from tblNamuna9YrWise where N9_N8ID=" & dr.Cells("ColID").Value & " and N9_FYR=?"
                    cmd = New OleDbCommand(SQLTempCheck, cnn)
                    cmd.Parameters.AddWithValue("@FYR", cmbSal.Text)
                    Dim bAddMode As Boolean = False
                    ' The reader is closed before any other command runs, because an open
                    ' DataReader keeps the connection busy and a following ExecuteNonQuery on cnn
                    ' would fail.
                    Dim rsTempCheck As OleDbDataReader = cmd.ExecuteReader()
                    If rsTempCheck.Read = True Then
                        bAddMode = False
                    Else
                        bAddMode = True
                    End If
                    rsTempCheck.Close()
                    ' Grid columns 4 to 28 become aa1 to aa25 in order, and each cell must convert
                    ' to Double; a DBNull or non-numeric cell raises a cast error here.
                    aa1 = dr.Cells(4).Value
                    aa2 = dr.Cells(5).Value
                    aa3 = dr.Cells(6).Value
                    aa4 = dr.Cells(7).Value
                    aa5 = dr.Cells(8).Value
                    aa6 = dr.Cells(9).Value
                    aa7 = dr.Cells(10).Value
                    aa8 = dr.Cells(11).Value
                    aa9 = dr.Cells(12).Value
                    aa10 = dr.Cells(13).Value
                    aa11 = dr.Cells(14).Value
                    aa12 = dr.Cells(15).Value
                    aa13 = dr.Cells(16).Value
                    aa14 = dr.Cells(17).Value
                    aa15 = dr.Cells(18).Value
                    aa16 = dr.Cells(19).Value
                    aa17 = dr.Cells(20).Value
                    aa18 = dr.Cells(21).Value
                    aa19 = dr.Cells(22).Value
                    aa20 = dr.Cells(23).Value
                    aa21 = dr.Cells(24).Value
                    aa22 = dr.Cells(25).Value
                    aa23 = dr.Cells(26).Value
                    aa24 = dr.Cells(27).Value
                    aa25 = dr.Cells(28).Value
                    isLastUpdated = Date.Now.Date
                    ' Column 0 holds the record ID that is written to N9_N8ID and used as the
                    ' Update key.
                    iDVal = dr.Cells(0).Value
                    If bAddMode = False Then
                        ' Str always writes a period as the decimal point whatever the culture, so
                        ' Str(1250.5) gives " 1250.5" (the leading space is harmless in SQL). The
                        ' Safai triple comes from aa17 to aa19 and the WaterVishesh triple from
                        ' aa14 to aa16, so the grid order differs from the table's column order.
                        strsql = "Update tblNamuna9YrWise set N9_PENDINGGHAR=" & Str(aa1) & ",N9_DANDGHAR=" & Str(aa2) & ",N9_CHALUGHAR=" & Str(aa3) & ",N9_TOTALGHAR=" & Str(aa4) & ",N9_PENDINGDIWA=" & Str(aa5) & ",N9_CHALUDIWA=" & Str(aa6) & ",N9_TOTALDIWA=" & Str(aa7) & ",N9_PENDINGHELTH=" & Str(aa8) & ",N9_CHALUHELTH=" & Str(aa9) & ",N9_TOTALHELTH=" & Str(aa10) & ",N9_PENDINGWater=" & Str(aa11) & ",N9_CHALUWater=" & Str(aa12) & ",N9_TOTALWater=" & Str(aa13) & ",N9_PENDINGSafai=" & Str(aa17) & ",N9_PENDINGWaterVishesh=" & Str(aa14) & ",N9_CHALUWaterVishesh=" & Str(aa15) & ",N9_TOTALWaterVishesh=" & Str(aa16) & ",N9_CHALUSafail=" & Str(aa18) & ",N9_TOTALSafai=" & Str(aa19) & ",N9_PENDINGToilet=" & Str(aa20) & ",N9_CHALUToilet=" & Str(aa21) & ",N9_TOTALToilet=" & Str(aa22) & ",N9_WarantFee=" & Str(aa23) & ",N9_NoticeFee=" & Str(aa24) & ",N9_AllTotal=" & Str(aa25) & ",N9_ISLastUpdated=#" & Format(isLastUpdated, "yyyy-MM-dd") & "# where N9_N8ID=" & iDVal & " and N9_FYR=? and N9_VILLAGENAME=?"
                        cmd = New OleDbCommand(strsql, cnn)
                        ' OleDb parameters bind by position, not by name, so these must be added
                        ' in the same order as the ? marks: year first, then village.
                        cmd.Parameters.AddWithValue("@FYR", cmbSal.Text)
                        cmd.Parameters.AddWithValue("@VillageName", cmbVillage.Text)
                        cmd.ExecuteNonQuery()
                    Else
                        ' A missing record is created only when the row's ColSelect box is ticked;
                        ' an unticked row with no record is skipped and nothing is written.
                        Dim bIsModify As Boolean = dr.Cells("ColSelect").Value
                        If bIsModify = True Then
                            ' N9_ID takes whatever CheckTotalRecords returns for a query over the
                            ' whole table.
                            Dim iVal As Integer = CheckTotalRecords("Select * from tblNamuna9YrWise", "tblNamuna9YrWise")
                            ' The village name is passed through EncodeString before it is joined
                            ' into the quoted WHERE text used to find Village_ID.
                            Dim iVillageval As Integer = CheckFieldData("tblVillageMaster", "Village_ID", " Where Village_Name='" & EncodeString(cmbVillage.Text) & "'")
                            ' The water-connection value is read from tblApplicationNew, using the
                            ' same row ID as N9_N8ID.
                            Dim strWaterconDate As String = CheckFieldData("tblApplicationNew", "App_WaterConnection", " where id=" & iDVal & "")
                            Dim isModify2 As Boolean = False

                            ' The ? marks appear in the order N9_VILLAGENAME, N9_FYR, N9_WATERCON,
                            ' and the three WaterVishesh amounts are placed last to match the
                            ' column list.
                            strsql = "Insert into tblNamuna9YrWise (N9_ID,N9_VILLAGEID,N9_VILLAGENAME,N9_FYR,N9_N8ID,N9_WATERCON,N9_PENDINGGHAR,N9_DANDGHAR,N9_CHALUGHAR,N9_TOTALGHAR,N9_PENDINGDIWA,N9_CHALUDIWA,N9_TOTALDIWA,N9_PENDINGHELTH,N9_CHALUHELTH,N9_TOTALHELTH,N9_PENDINGWater,N9_CHALUWater,N9_TOTALWater,N9_PENDINGSafai,N9_CHALUSafail,N9_TOTALSafai,N9_PENDINGToilet,N9_CHALUToilet,N9_TOTALToilet,N9_WarantFee,N9_NoticeFee,N9_AllTotal,N9_ISLastUpdated,N9_PENDINGWaterVishesh,N9_CHALUWaterVishesh,N9_TOTALWaterVishesh)" &
                             "values(" & iVal & "," & iVillageval & ",?,?," & iDVal & ",?," & Str(aa1) & "," & Str(aa2) & "," & Str(aa3) & "," & Str(aa4) & "," & Str(aa5) & "," & Str(aa6) & "," & Str(aa7) & "," & Str(aa8) & "," & Str(aa9) & "," & Str(aa10) & "," & Str(aa11) & "," & Str(aa12) & "," & Str(aa13) & "," & Str(aa17) & "," & Str(aa18) & "," & Str(aa19) & "," & Str(aa20) & "," & Str(aa21) & "," & Str(aa22) & "," & Str(aa23) & "," & Str(aa24) & "," & Str(aa25) & ",#" & Format(isLastUpdated, "yyyy-MM-dd") & "#," & Str(aa14) & "," & Str(aa15) & "," & Str(aa16) & ")"
                            cmd = New OleDbCommand(strsql, cnn)
                            ' Village, year, then water connection are added in the order their ?
                            ' marks appear in the VALUES list.
                            cmd.Parameters.AddWithValue("@VillageName", cmbVillage.Text)
                            cmd.Parameters.AddWithValue("@FYR", cmbSal.Text)
                            ' A Nothing lookup result is sent as an empty string instead.
                            cmd.Parameters.AddWithValue("@WaterCon", If(strWaterconDate, ""))
                            cmd.ExecuteNonQuery()
                            ' Once its record has been created, the row is locked against further
                            ' grid edits.
                            dr.ReadOnly = True
                        Else
                        End If
                    End If
                    ' Clearing the flag means a later call with UpdateAllMode False will not save
                    ' this row again unless it is marked once more.
                    dr.Cells("ColEditMode").Value = ""
                End If
            Else
                ' Reaching this branch already implies UpdateAllMode is True, so every row goes
                ' through the same check, Update or Insert steps as above.
                If UpdateAllMode = True Then
                    Dim SQLTempCheck As String = "Select * from tblNamuna9YrWise where N9_N8ID=" & dr.Cells("ColID").Value & " and N9_FYR=?"
                    cmd = New OleDbCommand(SQLTempCheck, cnn)
                    cmd.Parameters.AddWithValue("@FYR", cmbSal.Text)
                    Dim bAddMode As Boolean = False
                    Dim rsTempCheck As OleDbDataReader = cmd.ExecuteReader()
                    If rsTempCheck.Read = True Then
                        bAddMode = False
                    Else
                        bAddMode = True
                    End If
                    rsTempCheck.Close()
                    ' The same column-to-amount mapping as the edit-only path, so the grid layout
                    ' must match both paths.
                    aa1 = dr.Cells(4).Value
                    aa2 = dr.Cells(5).Value
                    aa3 = dr.Cells(6).Value
                    aa4 = dr.Cells(7).Value
                    aa5 = dr.Cells(8).Value
                    aa6 = dr.Cells(9).Value
                    aa7 = dr.Cells(10).Value
                    aa8 = dr.Cells(11).Value
                    aa9 = dr.Cells(12).Value
                    aa10 = dr.Cells(13).Value
                    aa11 = dr.Cells(14).Value
                    aa12 = dr.Cells(15).Value
                    aa13 = dr.Cells(16).Value
                    aa14 = dr.Cells(17).Value
                    aa15 = dr.Cells(18).Value
                    aa16 = dr.Cells(19).Value
                    aa17 = dr.Cells(20).Value
                    aa18 = dr.Cells(21).Value
                    aa19 = dr.Cells(22).Value
                    aa20 = dr.Cells(23).Value
                    aa21 = dr.Cells(24).Value
                    aa22 = dr.Cells(25).Value
                    aa23 = dr.Cells(26).Value
                    aa24 = dr.Cells(27).Value
                    aa25 = dr.Cells(28).Value
                    isLastUpdated = Date.Now.Date
                    iDVal = dr.Cells(0).Value
                    If bAddMode = False Then
                        ' This is the same Update text as the edit-only path; any column change
                        ' has to be made in both places.
                        strsql = "Update tblNamuna9YrWise set N9_PENDINGGHAR=" & Str(aa1) & ",N9_DANDGHAR=" & Str(aa2) & ",N9_CHALUGHAR=" & Str(aa3) & ",N9_TOTALGHAR=" & Str(aa4) & ",N9_PENDINGDIWA=" & Str(aa5) & ",N9_CHALUDIWA=" & Str(aa6) & ",N9_TOTALDIWA=" & Str(aa7) & ",N9_PENDINGHELTH=" & Str(aa8) & ",N9_CHALUHELTH=" & Str(aa9) & ",N9_TOTALHELTH=" & Str(aa10) & ",N9_PENDINGWater=" & Str(aa11) & ",N9_CHALUWater=" & Str(aa12) & ",N9_TOTALWater=" & Str(aa13) & ",N9_PENDINGSafai=" & Str(aa17) & ",N9_PENDINGWaterVishesh=" & Str(aa14) & ",N9_CHALUWaterVishesh=" & Str(aa15) & ",N9_TOTALWaterVishesh=" & Str(aa16) & ",N9_CHALUSafail=" & Str(aa18) & ",N9_TOTALSafai=" & Str(aa19) & ",N9_PENDINGToilet=" & Str(aa20) & ",N9_CHALUToilet=" & Str(aa21) & ",N9_TOTALToilet=" & Str(aa22) & ",N9_WarantFee=" & Str(aa23) & ",N9_NoticeFee=" & Str(aa24) & ",N9_AllTotal=" & Str(aa25) & ",N9_ISLastUpdated=#" & Format(isLastUpdated, "yyyy-MM-dd") & "# where N9_N8ID=" & iDVal & " and N9_FYR=? and N9_VILLAGENAME=?"
                        cmd = New OleDbCommand(strsql, cnn)
                        ' Positional binding again: year, then village.
                        cmd.Parameters.AddWithValue("@FYR", cmbSal.Text)
                        cmd.Parameters.AddWithValue("@VillageName", cmbVillage.Text)
                        cmd.ExecuteNonQuery()
                    Else
                        ' In save-all mode, rows without an existing record are still inserted
                        ' only if ColSelect is ticked.
                        Dim bIsModify As Boolean = dr.Cells("ColSelect").Value
                        If bIsModify = True Then
                            Dim iVal As Integer = CheckTotalRecords("Select * from tblNamuna9YrWise", "tblNamuna9YrWise")
                            Dim iVillageval As Integer = CheckFieldData("tblVillageMaster", "Village_ID", " Where Village_Name='" & EncodeString(cmbVillage.Text) & "'")
                            Dim strWaterconDate As String = CheckFieldData("tblApplicationNew", "App_WaterConnection", " where id=" & iDVal & "")
                            Dim isModify2 As Boolean = False

                            strsql = "Insert into tblNamuna9YrWise (N9_ID,N9_VILLAGEID,N9_VILLAGENAME,N9_FYR,N9_N8ID,N9_WATERCON,N9_PENDINGGHAR,N9_DANDGHAR,N9_CHALUGHAR,N9_TOTALGHAR,N9_PENDINGDIWA,N9_CHALUDIWA,N9_TOTALDIWA,N9_PENDINGHELTH,N9_CHALUHELTH,N9_TOTALHELTH,N9_PENDINGWater,N9_CHALUWater,N9_TOTALWater,N9_PENDINGSafai,N9_CHALUSafail,N9_TOTALSafai,N9_PENDINGToilet,N9_CHALUToilet,N9_TOTALToilet,N9_WarantFee,N9_NoticeFee,N9_AllTotal,N9_ISLastUpdated,N9_PENDINGWaterVishesh,N9_CHALUWaterVishesh,N9_TOTALWaterVishesh)" &
                             "values(" & iVal & "," & iVillageval & ",?,?," & iDVal & ",?," & Str(aa1) & "," & Str(aa2) & "," & Str(aa3) & "," & Str(aa4) & "," & Str(aa5) & "," & Str(aa6) & "," & Str(aa7) & "," & Str(aa8) & "," & Str(aa9) & "," & Str(aa10) & "," & Str(aa11) & "," & Str(aa12) & "," & Str(aa13) & "," & Str(aa17) & "," & Str(aa18) & "," & Str(aa19) & "," & Str(aa20) & "," & Str(aa21) & "," & Str(aa22) & "," & Str(aa23) & "," & Str(aa24) & "," & Str(aa25) & ",#" & Format(isLastUpdated, "yyyy-MM-dd") & "#," & Str(aa14) & "," & Str(aa15) & "," & Str(aa16) & ")"
                            ' Here ConnectToDatabase is called again just before the Insert, in
                            ' addition to the call at the start.
                            Call ConnectToDatabase()
                            cmd = New OleDbCommand(strsql, cnn)
                            ' Parameter order follows the ? marks in the VALUES list: village,
                            ' year, water connection.
                            cmd.Parameters.AddWithValue("@VillageName", cmbVillage.Text)
                            cmd.Parameters.AddWithValue("@FYR", cmbSal.Text)
                            cmd.Parameters.AddWithValue("@WaterCon", If(strWaterconDate, ""))
                            cmd.ExecuteNonQuery()
                            dr.ReadOnly = True
                        Else
                        End If
                    End If
                    ' All handled rows lose their edit flag, including rows that were skipped
                    ' because ColSelect was not ticked.
                    dr.Cells("ColEditMode").Value = ""
                End If
            End If
        Next

        ' The connection is closed only after every row has been handled, since all the commands
        ' in the loop share cnn.
        Call DisconnectDatabase()
        ' The normal cursor comes back only after the loop finishes without an exception.
        Me.Cursor = Cursors.Arrow
    End Sub
End Class
