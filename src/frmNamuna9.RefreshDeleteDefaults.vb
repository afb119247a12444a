' Keeps the yearly table tblNamuna9YrWise in step with tblApplicationNew, deletes all of its rows
' for one village and year, and sends the form's print buttons to report names.
' GetUpdateFromNamuna82023 copies current-year amounts across with an UPDATE join. For a single
' record it then reads those amounts back and recomputes the totals in the matching dg1 grid row.
' The delete path runs from the year combo, which enables the delete button, through a Yes/No
' confirmation to DeleteNamuna9. SetDefaultValueZero uses GetFieldDefaultValue to decide whether
' column defaults still need setting to 0, and CheckNoticeFeeAndWarantFeeAdded ticks the fee check
' boxes from column sums. All database work shares the form-level connection cnn.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports ClosedXML.Excel

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

#Region "All Malmatta Methods"


    ''' <summary>
    ''' Refreshes the current-year amounts in tblNamuna9YrWise from tblApplicationNew for the year
    ''' in cmbSal and the village in cmbVillage. With cbRefreshAll unchecked, only the record for
    ''' one grid row is updated, and that row is then recalculated. With it checked, one statement
    ''' updates every record for the year and village, and the grid is left untouched.
    ''' </summary>
    Private Sub GetUpdateFromNamuna82023()
        ' An empty row index is treated as 0, so the first grid row is used. The grid must have a
        ' row at this index in both modes, because column 0 of that row is read before the branch.
        If lblRowIndex.Text = "" Then
            lblRowIndex.Text = 0
        End If
        Dim rowIndex As Integer = CType(lblRowIndex.Text, Integer)
        Dim tmpG17ChaluTax As Double = 0
        Dim tmpG18ChaluTax As Double = 0
        Dim tmpG19ChaluTax As Double = 0
        Dim tmpG20ChaluTax As Double = 0
        Dim tmpG20ChaluTaxVishesh As Double = 0
        Dim tmpSafaiTax As Double = 0
        Dim tmpLatrinTax As Double = 0
        ' Column 0 of the grid row holds the id that is matched against N9_N8ID in the statements
        ' below.
        Dim tmpNamuna8ID As Integer = dg1.Rows(rowIndex).Cells(0).Value
        Dim tmpFyr = cmbSal.Text
        Dim tmpVillage = cmbVillage.Text
        Dim sql As String = ""
        Dim blnAllRecords As Boolean = cbRefreshAll.Checked
        If cnn.State = ConnectionState.Open Then cnn.Close()
        ConnectToDatabase()

        If blnAllRecords = False Then
            'Namuna 8 Table
            sql = "UPDATE tblNamuna9YrWise AS T1 INNER JOIN tblApplicationNew AS T2 ON T1.N9_N8ID = T2.id SET T1.N9_CHALUGHAR = IIF(T2.App_17_Total1 IS NULL,0,T2.App_17_Total1), " & _
                    "t1.N9_CHALUDIWA=IIF(t2.App_18_Total1 Is NULL,0,t2.App_18_Total1),t1.N9_CHALUHELTH=IIF(t2.App_19_total1 IS NULL,0,t2.App_19_total1)," & _
                    "t1.N9_CHALUWater=IIF(t2.App_20_total1 IS NULL,0,t2.App_20_total1),t1.N9_CHALUSafail=IIF(t2.App_SafaiKarChalu IS NULL,0,t2.App_SafaiKarChalu)," & _
                    "t1.N9_CHALUToilet=IIF(t2.App_LatrinKarChalu IS NULL,0,t2.App_LatrinKarChalu),t1.N9_CHALUWaterVishesh=IIF(t2.App_20_total1_1 IS NULL,0,t2.App_20_total1_1)," & _
                    "t1.N9_WATERCON=t2.App_WaterConnection,t1.N9_WATERCON1=t2.App_WaterConnection1" & _
                    " WHERE T1.N9_N8ID=@tmpGPId And T1.N9_FYR=@tmpFYR And T1.N9_VILLAGENAME=@tmpVillage"
            ' The UPDATE joins on N9_N8ID = id and wraps each amount in IIF(... IS NULL, 0, ...),
            ' so a missing source amount is stored as 0. The two water connection fields are
            ' copied as they are. OleDb binds these parameters by position, so the AddWithValue
            ' order must match the order of @tmpGPId, @tmpFYR and @tmpVillage in the WHERE clause.
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.Parameters.AddWithValue("@tmpGPId", tmpNamuna8ID)
                cmd.Parameters.AddWithValue("@tmpFYR", tmpFyr)
                cmd.Parameters.AddWithValue("@tmpVillage", tmpVillage)
                cmd.ExecuteNonQuery()
            End Using
            If cnn.State = ConnectionState.Closed Then ConnectToDatabase()
            ' The values are read back from tblNamuna9YrWise rather than from tblApplicationNew,
            ' so the grid shows exactly what the UPDATE stored.
            sql = "SELECT N9_CHALUGHAR,N9_CHALUDIWA,N9_CHALUHELTH,N9_CHALUWater,N9_CHALUSafail,N9_CHALUToilet,N9_CHALUWaterVishesh FROM tblNamuna9YrWise" & _
                  " WHERE N9_N8ID=@tmpGPId And N9_FYR=@tmpFYR And N9_VILLAGENAME=@tmpVillage;"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.Parameters.AddWithValue("@tmpGPId", tmpNamuna8ID)
                cmd.Parameters.AddWithValue("@tmpFYR", tmpFyr)
                cmd.Parameters.AddWithValue("@tmpVillage", tmpVillage)
                Dim rd As OleDbDataReader = cmd.ExecuteReader
                ' Only the first matching record is used. If none matches, the grid row keeps its
                ' old values.
                If rd.Read Then
                    tmpG17ChaluTax = rd.Item("N9_CHALUGHAR")
                    tmpG18ChaluTax = rd.Item("N9_CHALUDIWA")
                    tmpG19ChaluTax = rd.Item("N9_CHALUHELTH")
                    tmpG20ChaluTax = rd.Item("N9_CHALUWater")
                    ' These three amounts fall back to 0 when the value read cannot be converted
                    ' to Double, for example DBNull. The four above have no such guard and rely on
                    ' the UPDATE having replaced NULL with 0.
                    Try
                        tmpG20ChaluTaxVishesh = rd.Item("N9_CHALUWaterVishesh")
                    Catch ex As Exception
                        tmpG20ChaluTaxVishesh = 0
                    End Try
                    Try
                        tmpSafaiTax = rd.Item("N9_CHALUSafail")
                    Catch ex As Exception
                        tmpSafaiTax = 0
                    End Try
                    Try
                        tmpLatrinTax = rd.Item("N9_CHALUToilet")
                    Catch ex As Exception
                        tmpLatrinTax = 0
                    End Try

                    ' Each tax group's total column is its earlier columns plus the refreshed
                    ' current amount. For example, with column 9 = 100, column 10 = 20 and a
                    ' refreshed column 11 = 50, column 12 becomes 170. The other groups add a
                    ' single earlier column, such as 13 + 14 into 15.
                    With dg1.Rows(rowIndex)
                        .Cells(11).Value = tmpG17ChaluTax
                        .Cells(12).Value = .Cells(9).Value + .Cells(10).Value + .Cells(11).Value
                        .Cells(14).Value = tmpG18ChaluTax
                        .Cells(15).Value = .Cells(13).Value + .Cells(14).Value
                        .Cells(17).Value = tmpG19ChaluTax
                        .Cells(18).Value = .Cells(16).Value + .Cells(17).Value
                        .Cells(20).Value = tmpG20ChaluTax
                        .Cells(21).Value = .Cells(19).Value + .Cells(20).Value
                        .Cells(23).Value = tmpG20ChaluTaxVishesh
                        .Cells(24).Value = .Cells(22).Value + .Cells(23).Value
                        .Cells(26).Value = tmpSafaiTax
                        .Cells(27).Value = .Cells(25).Value + .Cells(26).Value
                        .Cells(29).Value = tmpLatrinTax
                        .Cells(30).Value = .Cells(28).Value + .Cells(29).Value
                        ' The grand total in column 34 adds the seven group totals (12, 15, 18,
                        ' 21, 24, 27, 30) plus columns 31 and 32. With totals 170, 30, 10, 40, 0,
                        ' 0, 0 and 5 in each of 31 and 32, it comes to 260.
                        .Cells(34).Value = .Cells(12).Value + .Cells(15).Value + .Cells(18).Value + .Cells(21).Value + .Cells(24).Value + .Cells(27).Value + .Cells(30).Value + .Cells(31).Value + .Cells(32).Value
                    End With
                End If
                ' The reader is not in its own Using block, so it is closed here. Another command
                ' cannot run on cnn while a reader is open on it.
                rd.Close()
            End Using
        Else
            'Namuna 8 Table
            sql = "UPDATE tblNamuna9YrWise AS T1 INNER JOIN tblApplicationNew AS T2 ON T1.N9_N8ID = T2.id SET T1.N9_CHALUGHAR = IIF(T2.App_17_Total1 IS NULL,0,T2.App_17_Total1), " & _
                    "t1.N9_CHALUDIWA=IIF(t2.App_18_Total1 Is NULL,0,t2.App_18_Total1),t1.N9_CHALUHELTH=IIF(t2.App_19_total1 IS NULL,0,t2.App_19_total1)," & _
                    "t1.N9_CHALUWater=IIF(t2.App_20_total1 IS NULL,0,t2.App_20_total1),t1.N9_CHALUSafail=IIF(t2.App_SafaiKarChalu IS NULL,0,t2.App_SafaiKarChalu)," & _
                    "t1.N9_CHALUToilet=IIF(t2.App_LatrinKarChalu IS NULL,0,t2.App_LatrinKarChalu),t1.N9_CHALUWaterVishesh=IIF(t2.App_20_total1_1 IS NULL,0,t2.App_20_total1_1)," & _
                    "t1.N9_WATERCON=t2.App_WaterConnection,t1.N9_WATERCON1=t2.App_WaterConnection1" & _
                    " WHERE T1.N9_FYR=@tmpFYR And T1.N9_VILLAGENAME=@tmpVillage"
            ' In this branch the WHERE has no id condition, so every record of the year and
            ' village that has a matching tblApplicationNew row is overwritten. Only two
            ' parameters are added, year first, matching their positional order.
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.Parameters.AddWithValue("@tmpFYR", tmpFyr)
                cmd.Parameters.AddWithValue("@tmpVillage", tmpVillage)
                cmd.ExecuteNonQuery()
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Pressing Enter (character 13) in txtName runs the same search as clicking btnSearchImg,
    ''' passing the key event arguments on as the click's EventArgs. Other keys get default
    ''' handling.
    ''' </summary>
    Private Sub txtName_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        If e.KeyChar = ChrW(13) Then

            Call btnSearchImg_Click(sender, e)
        Else

        End If
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
    End Sub

    Private Sub btnSearch_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

    End Sub



    ''' <summary>
    ''' Checks that a village and a year are both chosen before asking for confirmation. When one is
    ''' missing, it shows a message, focuses that combo and disables the delete button.
    ''' cmbDelSal_SelectedIndexChanged enables the button again once a year is picked. Deletion runs
    ''' only if the user answers Yes.
    ''' </summary>
    Private Sub btnDeleteNamuna9Img_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteNamuna9Img.Click
        ' Testing both Text and SelectedIndex rejects an empty combo and also typed text that does
        ' not select a list item.
        If cmbDelVillage.Text = "" Or cmbDelVillage.SelectedIndex = -1 Then
            MsgBox("कृपया ज्या गाव / मोहोल्ला मधील नमुना ९ डिलीट करावयाचा आहे ते गाव निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली...")
            Me.cmbDelVillage.Focus()
            Me.btnDeleteNamuna9Img.Enabled = False
        Else
            If cmbDelSal.Text = "" Or cmbDelSal.SelectedIndex = -1 Then
                MsgBox("कृपया ज्यां सालचा नमुना ९ डिलीट करावयाचा आहे ते साल निवडा !", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली...")
                Me.cmbDelSal.Focus()
                Me.btnDeleteNamuna9Img.Enabled = False
            Else
                Dim ans As MsgBoxResult
                ans = MsgBox("एकदा डिलीट केलेला नमुना ९ परत मिळवता येणार नाही, डिलीट करायचा का ?", MsgBoxStyle.YesNo, "ई-ग्रामसेवक संगणक प्रणाली....")
                If ans = MsgBoxResult.Yes Then
                    Call DeleteNamuna9()
                Else
                End If
            End If

        End If

    End Sub
    ''' <summary>
    ''' Removes every tblNamuna9YrWise record for the chosen village and year with one DELETE. The
    ''' values are taken from the delete combos before the command is built. The village parameter
    ''' is added before the year, matching the positional order of the placeholders.
    ''' </summary>
    Private Sub DeleteNamuna9()
        Me.Cursor = Cursors.WaitCursor
        Dim sql As String = ""
        Dim tmpDeletedVillage As String = cmbDelVillage.Text
        Dim tmpDeletedSal As String = cmbDelSal.Text
        sql = "Delete from tblNamuna9YrWise where N9_VILLAGENAME=@tmpVillageName And N9_FYR=@tmpFYR"
        Dim cmd As OleDbCommand = Nothing
        ConnectToDatabase()
        cmd = New System.Data.OleDb.OleDbCommand(sql, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpVillageName", tmpDeletedVillage))
            .Add(New OleDbParameter("@tmpFYR", tmpDeletedSal))
        End With
        Try
            cmd.ExecuteNonQuery()
            MsgBox("नमुना ९ डिलीट करण्यात आला आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली..")

            ' After a successful delete, the year list is emptied and the village selection
            ' cleared. Setting SelectedIndex to -1 raises cmbDelVillage_SelectedIndexChanged when
            ' a village was selected, which calls AddPreparedNamuna9SalForDelete again.
            Me.cmbDelSal.Items.Clear()
            Me.cmbDelVillage.SelectedIndex = -1

        Catch ex As Exception
            ' A failed delete shows the full exception text, then still goes on to disconnect and
            ' restore the cursor.
            MsgBox(ex.ToString)
        End Try
        DisconnectDatabase()
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' The delete button is enabled only while a year is shown and the year list has items.
    ''' </summary>
    Private Sub cmbDelSal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDelSal.SelectedIndexChanged
        If cmbDelSal.Text = "" Or cmbDelSal.Items.Count = 0 Then
            Me.btnDeleteNamuna9Img.Enabled = False
        Else
            Me.btnDeleteNamuna9Img.Enabled = True
        End If
    End Sub

    Private Sub cmbDelVillage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDelVillage.SelectedIndexChanged
        Call AddPreparedNamuna9SalForDelete()
    End Sub

    Private Sub btnUpdateChangesImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateChangesImg.Click
        MakeNamuna92023ToAddRecordsFromNamuna8()
    End Sub

    Private Sub pnlPrintSetting_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlPrintSetting.Paint

    End Sub

    ''' <summary>
    ''' Each print handler passes only a report name to PrintNamuna9, and the handlers differ only
    ''' in that string.
    ''' </summary>
    Private Sub btnPrint9AllParola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9AllParola.Click
        PrintNamuna9("Namuna92020Parola")
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        PrintNamuna9("Namuna9Gen2020Parola")
    End Sub

    Private Sub btnPrintPaniNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPaniNew.Click
        PrintNamuna9("Namuna9W2020Parola")
    End Sub

    Private Sub btnPrint9kParola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9kParola.Click
        PrintNamuna9("Namuna9k2020Parola")
    End Sub

    Private Sub btnPrint9AllParolaWithSafai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9AllParolaWithSafai.Click
        PrintNamuna9("Namuna92020ParolaWithSafai")
    End Sub

    Private Sub btnPrint9GenVisheshPani_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint9GenVisheshPani.Click
        PrintNamuna9("Namuna9Gen2020")
    End Sub

    ''' <summary>
    ''' PictureBox25 reuses the btnPrint9Genp2 click handler, so both controls print the same way.
    ''' </summary>
    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        Call btnPrint9Genp2_Click(sender, e)
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        ' Collection pages are printed through PrintVasuliPages with a report name, in the same
        ' way PrintNamuna9 is used above.
        PrintVasuliPages("Namuna9AllVasuliGen")
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        VarVillage = Me.cmbVillage.Text
        Me.lblSql.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees" & _
                   " from tblApplicationNEw where App_Village=@VarVillage order by App_MalakID asc,App_SrNo asc"
        ReportMode = "Namuna9p2Safai"
        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Uses the same setup and query text as PictureBox27_Click; only ReportMode differs.
    ''' </summary>
    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        VarVillage = Me.cmbVillage.Text

        Me.lblSql.Text = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees" & _
                   " from tblApplicationNEw where App_Village=@VarVillage order by App_MalakID asc,App_SrNo asc"
        ReportMode = "Namuna9p2VisheshPani"
        frmReport.Show()
    End Sub

    ''' <summary>
    ''' ReportMode is set first here, but every shared value is still in place before Show. This
    ''' query lists App_7 before App_name and orders by App_SrNo only.
    ''' </summary>
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        ReportMode = "Namuna9Genp2VisheshPani"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None

        VarVillage = Me.cmbVillage.Text
        lblSql.Text = "Select App_SrNo,App_7,App_name,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_TotalGrossTax,App_NoticeFees,App_WarrantFees" & _
                " from tblApplicationNew where App_Village=@Varvillage order by App_SrNo asc"
        frmReport.Show()
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        PrintVasuliPages("Namuna9AllVasuliVisheshPanikar")
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        PrintVasuliPages("Namuna9AllVasuliGenVishesh")
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        PrintVasuliPages("Namuna9AllVasuliVisheshPanikarSafai")
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        PrintNamuna9("Namuna9k2020ParolaSafai")
    End Sub

    Private Sub pnlNamuna9_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlNamuna9.Paint

    End Sub

    Private Sub imgPrint9KVishehPaniWithSafai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPrint9KVishehPaniWithSafai.Click
        PrintNamuna9("Namuna9k22020VisheshPaniWithSafai")
    End Sub

    Private Sub imgPrint9k2VisheshPaniwoSafai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPrint9k2VisheshPaniwoSafai.Click
        PrintNamuna9("Namuna9k22020VisheshPaniWithSafaiWoSafai")
    End Sub

    ''' <summary>
    ''' Every finished cell edit in dgNamuna10 reruns CalculateDGVasuli and then enables
    ''' btnSaveVasuliData.
    ''' </summary>
    Private Sub dgNamuna10_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgNamuna10.CellEndEdit
        CalculateDGVasuli()
        btnSaveVasuliData.Enabled = True
    End Sub
    ''' <summary>
    ''' Sets the default of each tax, fee and total column of tblNamuna9YrWise to 0, with one ALTER
    ''' TABLE ... ALTER COLUMN ... SET DEFAULT statement per column. The default of N9_DANDGHAR
    ''' alone acts as the marker: when it already reads "0", nothing runs. A column added to this
    ''' list later is therefore not altered on databases where N9_DANDGHAR is already set.
    ''' </summary>
    Private Sub SetDefaultValueZero()
        Me.Cursor = Cursors.WaitCursor
        Dim fieldValue As String = ""
        ' GetFieldDefaultValue returns the default as text, or an empty string, so any value other
        ' than "0" leads to the ALTER statements.
        fieldValue = GetFieldDefaultValue("tblNamuna9YrWise", "N9_DANDGHAR")
        If fieldValue = "0" Then
            Me.Cursor = Cursors.Arrow
            Exit Sub
        Else
            If cnn.State = ConnectionState.Closed Then ConnectToDatabase()
            'we will change default value here
            Dim sql As String = ""
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                  "ALTER COLUMN N9_PENDINGGHAR SET DEFAULT 0"
            ' The statements run one after another on cnn with no transaction, and an exception
            ' from any of them propagates to the caller. Columns altered before the failure keep
            ' their new default. Once the N9_DANDGHAR statement has succeeded, later runs skip the
            ' whole list.
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_DANDGHAR SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
               "ALTER COLUMN N9_CHALUGHAR SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
               "ALTER COLUMN N9_TOTALGHAR SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
              "ALTER COLUMN N9_PENDINGDIWA SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
              "ALTER COLUMN N9_CHALUDIWA SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_TOTALDIWA SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
              "ALTER COLUMN N9_PENDINGHELTH SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
              "ALTER COLUMN N9_CHALUHELTH SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
               "ALTER COLUMN N9_TOTALHELTH SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
             "ALTER COLUMN N9_PENDINGWater SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_CHALUWater SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
              "ALTER COLUMN N9_TOTALWater SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using

            sql = "ALTER TABLE tblNamuna9YrWise " & _
            "ALTER COLUMN N9_PENDINGSafai SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_CHALUSafail SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_TOTALSafai SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
            "ALTER COLUMN N9_PENDINGToilet SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_CHALUToilet SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_TOTALToilet SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_WarantFee SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_NoticeFee SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_AllTotal SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_PENDINGWaterVishesh SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_CHALUWaterVishesh SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            sql = "ALTER TABLE tblNamuna9YrWise " & _
                "ALTER COLUMN N9_TOTALWaterVishesh SET DEFAULT 0"
            Using cmd As New OleDbCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
            Me.Cursor = Cursors.Arrow

        End If
    End Sub
    ''' <summary>
    ''' Reads a column's default from the OleDb column schema rowset. The restriction array is
    ''' catalog, schema, table, column, with catalog and schema left open. It returns an empty
    ''' string when no column matches, and a DBNull default also becomes an empty string through
    ''' ToString.
    ''' </summary>
    Public Function GetFieldDefaultValue(ByVal tableName As String, ByVal fieldName As String) As String
        Dim fieldDefaultVal As String = ""
        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()
        Dim dt As DataTable = cnn.GetOleDbSchemaTable(OleDbSchemaGuid.Columns, New Object() {Nothing, Nothing, tableName, fieldName})
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            fieldDefaultVal = dt.Rows(0)("COLUMN_DEFAULT").ToString()
        End If
        Return fieldDefaultVal
    End Function

    ''' <summary>
    ''' Ticks cbNoticeFees and cbWarantFees when the selected village and year have a positive sum
    ''' of notice fees or warrant fees. The query uses ? placeholders, which OleDb binds by
    ''' position, so the village must be added before the year. The names passed to AddWithValue
    ''' play no part in binding.
    ''' </summary>
    Private Sub CheckNoticeFeeAndWarantFeeAdded()
        Dim blnNoticeFeeAdded As Boolean = False
        Dim blnWarantFeeAdded As Boolean = False

        Dim blnDandAdded As Boolean = False
        If cnn.State = ConnectionState.Closed Then ConnectToDatabase()
        Dim sql As String = "Select Sum(N9_WarantFee) as WarantFee, Sum(N9_NoticeFee) as NoticeFee,Sum(N9_DANDGHAR) as Dand from tblNamuna9YrWise where N9_VILLAGENAME=? and N9_FYR=?"
        Using cmd As New OleDbCommand(sql, cnn)
            Dim ds As New DataSet
            Dim da As New OleDbDataAdapter(cmd)
            da.SelectCommand.Parameters.AddWithValue("@N9_VILLAGENAME", cmbVillage.Text)
            da.SelectCommand.Parameters.AddWithValue("@N9_FYR", cmbSal.Text)
            da.Fill(ds, "tblNamuna9YrWise")
            ' An aggregate query without GROUP BY returns one row even when no record matches, and
            ' then each Sum is DBNull, so the flags stay False. Likewise, records whose fees are
            ' all 0 sum to 0, which is not greater than 0, so that box is cleared.
            If ds.Tables(0).Rows.Count > 0 Then
                For Each tblrow As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(tblrow.Item(0)) AndAlso CDbl(tblrow.Item(0)) > 0 Then
                        blnWarantFeeAdded = True
                    Else
                        blnWarantFeeAdded = False
                    End If
                    If Not IsDBNull(tblrow.Item(1)) AndAlso CDbl(tblrow.Item(1)) > 0 Then
                        blnNoticeFeeAdded = True
                    Else
                        blnNoticeFeeAdded = False
                    End If
                    If Not IsDBNull(tblrow.Item(2)) AndAlso CDbl(tblrow.Item(2)) > 0 Then
                        blnDandAdded = True
                    Else
                        blnDandAdded = False
                    End If
                Next
            Else

            End If
            ' The boxes are set after the loop in every case, so an unticked state is written too,
            ' clearing a box left ticked from an earlier village or year.
            cbNoticeFees.Checked = blnNoticeFeeAdded
            cbWarantFees.Checked = blnWarantFeeAdded
        End Using

    End Sub
#End Region

End Class
