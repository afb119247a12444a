' Collects building side lengths for the application form, keeps the per-item construction lists
' aligned, and stores document images for a property. The four side boxes are averaged in opposite
' pairs into txtTotalArea whenever one of them loses focus, and Enter moves focus along the sides
' in a fixed chain. Images are picked into grid dg1, previewed in PictureBox1 and written to
' tblImages keyed by owner name and txtSrNo; SearchImageData reads them back by the same key.
' btnAutoUpdate_Click recalculates, saves and rewrites images for the current entry, and Timer1
' repeats that across every entry of cmbList.
Imports System.Data.OleDb
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The construction lists are parallel: item i in each describes the same construction row. The
    ''' same index is removed from every list so they stay aligned. The selection in
    ''' lstConstructionType1 decides which row goes, and nothing happens when it has no selection.
    ''' </summary>
    Private Sub btnRemoveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveItem.Click
        If lstConstructionType1.Items.Count > 0 Then
            Dim tmpindex As Integer = lstConstructionType1.SelectedIndex
            If tmpindex < 0 Then
                Exit Sub
            End If
            lstConstructionType1.Items.RemoveAt(tmpindex)
            lstConstructionTypeSide1.Items.RemoveAt(tmpindex)
            lstConstructionTypeSide2.Items.RemoveAt(tmpindex)
            lstConYear.Items.RemoveAt(tmpindex)
            lstMajla.Items.RemoveAt(tmpindex)
            lstBharank.Items.RemoveAt(tmpindex)
            lstConstTotalYear.Items.RemoveAt(tmpindex)
            lstkarachedar1.Items.RemoveAt(tmpindex)
            lstRAte.Items.RemoveAt(tmpindex)
            lstGhasaraRate.Items.RemoveAt(tmpindex)
            lstMajlaType.Items.RemoveAt(tmpindex)
            lstConstID.Items.RemoveAt(tmpindex)
            lsttmpConstType.Items.RemoveAt(tmpindex)
            lstMajlaIndex.Items.RemoveAt(tmpindex)
            lstBhMulya.Items.RemoveAt(tmpindex)
            lstBhMulyaAfterGhasara.Items.RemoveAt(tmpindex)
            lstTmpBharank.Items.RemoveAt(tmpindex)
            lstConstructionTypeCatagery.Items.RemoveAt(tmpindex)
            lstTmpMalmattaVarnanTIP.Items.RemoveAt(tmpindex)
        End If
    End Sub

    Private Sub DeleteConstDetails()
        Dim sql As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim tmpAppName As String
        tmpAppName = cmbList.Text

        ' Removes only the construction rows whose C_ID matches lstCode and whose application name
        ' matches the entry shown in cmbList, so rows stored for other applications stay in place.
        sql = "Delete from tblConstDetails where C_ID=@CID and Const_AppName=@AppName "

        ConnectToDatabase()

        cmd = New OleDbCommand(sql, cnn)
        ' OleDb binds parameters by position, not by name, so the Add order must follow the
        ' placeholder order in the SQL.
        cmd.Parameters.Add(New OleDbParameter("@CID", lstCode.Text))
        cmd.Parameters.Add(New OleDbParameter("@AppName", tmpAppName))

        cmd.ExecuteNonQuery()
    End Sub

    Private Sub CalcTotalArea()
        ' Blank, "0" and non-numeric entries are written back into the boxes as 0 before the
        ' product is taken, so CDbl never sees bad text. For example, 12 and "abc" give 12 * 0 =
        ' 0.
        If txtConstructionArea1.Text = "" Or txtConstructionArea1.Text = "0" Then
            txtConstructionArea1.Text = 0
        End If

        If txtConstructionArea2.Text = "" Or txtConstructionArea2.Text = "0" Then
            txtConstructionArea2.Text = 0
        End If

        If Not IsNumeric(txtConstructionArea1.Text) Then
            txtConstructionArea1.Text = 0
        End If

        If Not IsNumeric(txtConstructionArea2.Text) Then
            txtConstructionArea2.Text = 0
        End If


        txtTotalArea.Text = CDbl(txtConstructionArea1.Text) * CDbl(txtConstructionArea2.Text)

    End Sub
    ''' <summary>
    ''' Treats the plot as a quadrilateral and multiplies the average of the first two sides by the
    ''' average of the last two. Sides 10, 12, 8 and 6 give ((10+12)/2) * ((8+6)/2) = 11 * 7 = 77.
    ''' Any box that is blank or non-numeric is rewritten to 0 in place, so the user sees the value
    ''' that was used.
    ''' </summary>
    Private Function CalcTotalArea4Side(ByVal tb1 As TextBox, tb2 As TextBox, tb3 As TextBox, tb4 As TextBox) As Double

        If tb1.Text = "" Then
            tb1.Text = 0
        End If

        If Not IsNumeric(tb1.Text) Then
            tb1.Text = 0
        End If

        If tb2.Text = "" Then
            tb2.Text = 0
        End If

        If Not IsNumeric(tb2.Text) Then
            tb2.Text = 0
        End If

        If tb3.Text = "" Then
            tb3.Text = 0
        End If

        If Not IsNumeric(tb3.Text) Then
            tb3.Text = 0
        End If

        If tb4.Text = "" Then
            tb4.Text = 0
        End If

        If Not IsNumeric(tb4.Text) Then
            tb4.Text = 0
        End If

        Dim v1 As Double = 0
        Dim v2 As Double = 0
        Dim v3 As Double = 0
        Dim tmpCalcTotalArea4Side As Double
        v1 = CDbl(tb1.Text) + CDbl(tb2.Text)
        v1 = v1 / 2
        v2 = CDbl(tb3.Text) + CDbl(tb4.Text)
        v2 = v2 / 2

        v3 = v1 * v2
        tmpCalcTotalArea4Side = v3


        Return tmpCalcTotalArea4Side
    End Function
    Private Sub txtConstructionArea1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConstructionArea1.Enter
        txtConstructionArea1.BackColor = Color.LightYellow
        txtConstructionArea1.ForeColor = Color.DarkBlue
    End Sub
    Private Sub txtConstructionArea1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConstructionArea1.KeyPress
        ' Enter moves focus along a fixed chain: txtConstructionArea1, txtConstArea_1,
        ' txtConstructionArea2, txtConstructionArea_2 and then txtTotalArea.
        If e.KeyChar = Chr(Keys.Enter) Then
            txtConstArea_1.Focus()
        End If
    End Sub

    Private Sub txtConstructionArea1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConstructionArea1.KeyUp

    End Sub
    Private Sub txtConstructionArea2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConstructionArea2.Enter
        txtConstructionArea2.BackColor = Color.LightYellow
        txtConstructionArea2.ForeColor = Color.DarkBlue
    End Sub
    Private Sub txtConstructionArea2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConstructionArea2.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            txtConstructionArea_2.Focus()
        End If
    End Sub

    Private Sub txtConstructionArea2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtConstructionArea2.KeyUp

    End Sub

    Private Sub txtConstructionArea1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConstructionArea1.Leave
        txtConstructionArea1.BackColor = Color.White
        txtConstructionArea1.ForeColor = Color.Black
    End Sub

    Private Sub txtConstructionArea1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConstructionArea1.LostFocus
        ' Copies the first side into its opposite side so that a rectangle needs only one value
        ' per direction. Entering 10 here and 8 in txtConstructionArea2 gives 10, 10, 8, 8 and a
        ' total of 80. Typing into txtConstArea_1 afterwards overrides the copy until this box
        ' loses focus again.
        txtConstArea_1.Text = txtConstructionArea1.Text
        txtTotalArea.Text = CalcTotalArea4Side(txtConstructionArea1, txtConstArea_1, txtConstructionArea2, txtConstructionArea_2)
    End Sub

    Private Sub txtConstructionArea1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConstructionArea1.TextChanged

    End Sub

    Private Sub txtConstructionArea2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConstructionArea2.Leave
        txtConstructionArea2.BackColor = Color.White
        txtConstructionArea2.ForeColor = Color.Black
    End Sub

    Private Sub txtConstructionArea2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConstructionArea2.LostFocus
        ' Mirrors the second side into txtConstructionArea_2 in the same way before the area is
        ' recalculated from all four boxes.
        txtConstructionArea_2.Text = txtConstructionArea2.Text
        txtTotalArea.Text = CalcTotalArea4Side(txtConstructionArea1, txtConstArea_1, txtConstructionArea2, txtConstructionArea_2)
    End Sub

    Private Sub Button1_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        txtPropNo.Text = txtSrNo.Text
    End Sub

    Private Sub dg1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            Dim tmpvar As String = ""
            Dim openfile As New OpenFileDialog
            ' Column 2 holds the file path and column 1 the document name; the path column is
            ' locked so that it changes only through the file picker in column 3.
            dg1.Columns(2).ReadOnly = True


            If e.ColumnIndex = 3 Then
                tmpvar = openfile.ShowDialog
                ' A cancelled dialog leaves FileName empty, so the row is left unchanged.
                If tmpvar = "" Or openfile.FileName = "" Then
                    Exit Sub
                End If
                dg1.Rows(e.RowIndex).Cells(2).Value = openfile.FileName
                ' The default name uses the zero-based row index, so the first row becomes "Doc
                ' 0". AddImagesFromDGToTbl uses the same scheme for rows that have no name.
                dg1.Rows(e.RowIndex).Cells(1).Value = "Doc " & e.RowIndex
                pnlImg.Visible = False
            End If

            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                pnlImg.Visible = True
                Dim tmpImgPath As String = ""

                tmpImgPath = dg1.Rows(e.RowIndex).Cells(2).Value
                Dim oldImg As Image = PictureBox1.Image
                ' The new bitmap is assigned before the old image is disposed, so the picture box
                ' never holds a disposed image. Disposing the old one also releases the file it
                ' was loaded from.
                PictureBox1.Image = New Bitmap(tmpImgPath)
                If oldImg IsNot Nothing Then oldImg.Dispose()
            Else
                Dim oldImg As Image = PictureBox1.Image
                PictureBox1.Image = Nothing
                If oldImg IsNot Nothing Then oldImg.Dispose()
                pnlImg.Visible = False
            End If

        Catch ex As Exception
            ' Any failure in this handler is shown as the full exception text. That includes a
            ' bitmap that cannot be loaded from the path in the row.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub AddImagesFromDGToTbl()
        Dim sql As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim dt As Date = System.DateTime.Now.Date

        Dim tmpPath As String = ""
        Dim tmpDocName As String = ""
        Dim tmpSrNo As String = ""
        Dim tmpName As String = txtNAme.Text
        Dim ImgID As Integer = 0
        Dim tmpVillageName As String = ""
        tmpVillageName = cmbVillage.Text


        For Each row As DataGridViewRow In dg1.Rows
            ' The ID is fetched again on every pass, after the previous row's insert, instead of
            ' once before the loop.
            ImgID = CheckTotalRecords("Select * from tblImages", "tblImages")
            tmpPath = row.Cells(2).Value
            tmpDocName = row.Cells(1).Value
            If tmpDocName = "" Then
                tmpDocName = "Doc " & row.Index
            End If
            ' img_TblSrID receives the grid row index and is concatenated into the SQL together
            ' with ImgID. Img_SrNo receives txtSrNo.Text through a parameter, and DeleteImageData
            ' and SearchImageData match on that same value.
            tmpSrNo = row.Index


            sql = "Insert into tblImages(Img_ID,Img_VillageName,Img_SrNo,img_TblSrID,Img_OwnerName,IMG_Name,Img_Path)" & _
            " values(" & ImgID & ",@tmpVillageName,@tmpSrNo," & tmpSrNo & ",@tmpName,@tmpDocName,@tmpPath)"

            ConnectToDatabase()

            cmd = New OleDbCommand(sql, cnn)


            ' These five parameters are added in the same order as the placeholders in the VALUES
            ' list, which OleDb's positional binding depends on.
            With cmd.Parameters
                .Add(New OleDbParameter("@tmpVillageName", tmpVillageName))
                .Add(New OleDbParameter("@tmpSrNo", txtSrNo.Text))
                .Add(New OleDbParameter("@tmpName", tmpName))
                .Add(New OleDbParameter("@tmpDocName", tmpDocName))
                .Add(New OleDbParameter("@tmpPath", tmpPath))
            End With

            ' Rows without a path are skipped, but their command is still built and disposed, and
            ' the connection is closed on every pass.
            If tmpPath = "" Then
            Else
                cmd.ExecuteNonQuery()
            End If

            If cnn.State = ConnectionState.Open Then
                cnn.Close()
            End If
            cmd.Dispose()
            cmd = Nothing
        Next
    End Sub
    Private Sub DeleteImageData()
        Me.Cursor = Cursors.WaitCursor

        Dim sql As String = ""
        Dim cmd As OleDbCommand = Nothing
        Dim tmpName As String = txtNAme.Text

        ' Deletes every image stored for this owner name and serial number. btnAutoUpdate_Click
        ' runs this before re-inserting from the grid, so repeated saves do not duplicate rows.
        sql = "Delete from tblImages where img_OwnerName=@tmpName and  Img_SrNo=@tmpSrNo"

        ConnectToDatabase()

        cmd = New OleDbCommand(sql, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpName", tmpName))
            .Add(New OleDbParameter("@tmpSrNo", txtSrNo.Text))
        End With
        cmd.ExecuteNonQuery()

        cmd.Dispose()
        cmd = Nothing
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub btnUpdateImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.WaitCursor
        ' Images are not written without an owner name, because the rows in tblImages are found
        ' again by owner name and serial number.
        If txtNAme.Text = "" Then
            MsgBox("कृपया मालकाचे नाव टाका!")
            txtNAme.Focus()
            Exit Sub
        End If
        AddImagesFromDGToTbl()
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub btnAddRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dg1.Rows.Add()

    End Sub

    Private Sub SearchImageData()
        ' The grid is cleared first so that loading a different owner does not append to the rows
        ' already shown.
        dg1.Rows.Clear()
        Dim sql As String = ""
        ' The array covers grid columns 0 to 3. Only slots 1 (name) and 2 (path) are filled, so
        ' columns 0 and 3 stay empty on every loaded row.
        Dim values(3)
        Dim tmpvillage As String = cmbVillage1.Text
        Dim cmd As OleDbCommand = Nothing
        Dim reader As OleDbDataReader = Nothing
        Dim tmpName As String = txtNAme.Text


        sql = "Select * from tblImages where Img_OwnerName=@tmpName and Img_SrNo=@tmpSrNo"

        ConnectToDatabase()

        cmd = New OleDbCommand(sql, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpName", tmpName))
            .Add(New OleDbParameter("@tmpSrNo", txtSrNo.Text))
            .Add(New OleDbParameter("@tmpVillage", tmpvillage))
        End With
        reader = cmd.ExecuteReader
        While reader.Read

            values(1) = reader("IMG_Name")
            values(2) = reader("Img_Path")

            dg1.Rows.Add(values)

        End While
        reader.Close()
        cmd.Dispose()


        dg1.Columns(2).ReadOnly = True
    End Sub

    Private Sub Label132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnlImg.Visible = False
        PictureBox1.Image = Nothing
    End Sub


    Private Sub txtConstructionArea2_TextChanged(sender As Object, e As EventArgs) Handles txtConstructionArea2.TextChanged

    End Sub

    Private Sub txtConstArea_1_Enter(sender As Object, e As EventArgs) Handles txtConstArea_1.Enter
        txtConstArea_1.BackColor = Color.LightYellow
        txtConstArea_1.ForeColor = Color.DarkBlue
    End Sub

    Private Sub txtConstArea_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConstArea_1.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            txtConstructionArea2.Focus()
        End If
    End Sub

    Private Sub txtConstArea_1_Layout(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles txtConstArea_1.Layout

    End Sub

    Private Sub txtConstArea_1_Leave(sender As Object, e As EventArgs) Handles txtConstArea_1.Leave
        txtConstArea_1.BackColor = Color.White
        txtConstArea_1.ForeColor = Color.Black
    End Sub

    Private Sub txtConstArea_1_LostFocus(sender As Object, e As EventArgs) Handles txtConstArea_1.LostFocus
        txtTotalArea.Text = CalcTotalArea4Side(txtConstructionArea1, txtConstArea_1, txtConstructionArea2, txtConstructionArea_2)
    End Sub

    Private Sub txtConstArea_1_TextChanged(sender As Object, e As EventArgs) Handles txtConstArea_1.TextChanged

    End Sub
    Private Sub txtConstructionArea_2_Enter(sender As Object, e As EventArgs) Handles txtConstructionArea_2.Enter
        txtConstructionArea_2.BackColor = Color.LightYellow
        txtConstructionArea_2.ForeColor = Color.DarkBlue
    End Sub

    Private Sub txtConstructionArea_2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConstructionArea_2.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            txtTotalArea.Focus()
        End If
    End Sub

    Private Sub txtConstructionArea_2_Leave(sender As Object, e As EventArgs) Handles txtConstructionArea_2.Leave
        txtConstructionArea_2.BackColor = Color.White
        txtConstructionArea_2.ForeColor = Color.Black
    End Sub

    Private Sub txtConstructionArea_2_LostFocus(sender As Object, e As EventArgs) Handles txtConstructionArea_2.LostFocus
        txtTotalArea.Text = CalcTotalArea4Side(txtConstructionArea1, txtConstArea_1, txtConstructionArea2, txtConstructionArea_2)
    End Sub

    Private Sub txtConstructionArea_2_TextChanged(sender As Object, e As EventArgs) Handles txtConstructionArea_2.TextChanged

    End Sub

    Private Sub txtConYear_Enter(sender As Object, e As EventArgs) Handles txtConYear.Enter
        txtConYear.BackColor = Color.LightYellow
        txtConYear.ForeColor = Color.DarkBlue
    End Sub

    Private Sub txtConYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConYear.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            cmbMajla.Focus()
        End If
    End Sub

    Private Sub txtConYear_Leave(sender As Object, e As EventArgs) Handles txtConYear.Leave
        txtConYear.BackColor = Color.White
        txtConYear.ForeColor = Color.Black
    End Sub

    Private Sub txtConYear_LostFocus(sender As Object, e As EventArgs) Handles txtConYear.LostFocus
        ' Entries shorter than four characters are read as an age and turned into a year by
        ' subtracting from tmpcuryr. For example, 15 becomes tmpcuryr minus 15. Blank or
        ' non-numeric text makes CInt throw, and the box is set to 0.
        If Len(txtConYear.Text) < 4 Then
            Try
                txtConYear.Text = tmpcuryr - CInt(txtConYear.Text)
            Catch ex As Exception
                txtConYear.Text = 0
            End Try
        End If
    End Sub

    Private Sub txtConYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtConYear.SelectedIndexChanged

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Button7 starts the batch run and Button8 stops it. Because TimerCntr is reset only after
        ' the last entry, stopping and starting again resumes where the run left off.
        Timer1.Enabled = True
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Timer1.Enabled = False
    End Sub

    ' Start Update walks the search list: each tick loads the next entry (TimerCntr) as picking
    ' it does, recalculates and saves it; after the last one the timer stops.
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is switched off during the work and switched on again afterwards, so a slow
        ' save cannot be overlapped by the next tick.
        Timer1.Enabled = False
        ' When the counter passes the last entry, it resets to 0 and the timer stays off, which
        ' ends the run.
        If TimerCntr >= cmbList.Items.Count Then
            TimerCntr = 0
            Exit Sub
        End If
        cmbList.SelectedIndex = TimerCntr
        btnAutoUpdate_Click(sender, e)
        TimerCntr += 1
        Timer1.Enabled = True
    End Sub


    Private Sub btnAutoUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoUpdate.Click
        Me.Cursor = Cursors.WaitCursor
        ' Every result label is blanked or zeroed before recalculation, so values from the
        ' previously loaded entry cannot leak into this save.
        Dim b As String = lblTotalTotal.Text
        lblsrno.Text = ""
        lblBhogwatdarName.Text = ""
        lblRoadName.Text = ""
        lblCitySurvey.Text = ""
        lblPropertyNo.Text = ""
        lblOwnerName.Text = ""
        lblBhogwatdarName.Text = ""
        lblMalmattaVarnan.Text = ""
        lblConstructionYear.Text = ""
        lblAreaSqFT.Text = ""
        lblAreaSqMeterTotal.Text = "0"
        lblJaminSqFT.Text = ""
        lblJaminSqMeter.Text = 0
        lblJaminTotal.Text = 0
        lblBuildingRateSqFT.Text = ""
        lblBuildingRateSqMeter.Text = 0
        lblImaratTotal.Text = 0
        lblConstructionRateSqFT.Text = ""
        lblConstructionRateSqMeter.Text = 0
        lblConstructionTotal.Text = 0
        lblGhasaraRate.Text = ""
        lblBuildingBharank.Text = ""
        lblBhandwaliMulya.Text = ""
        lblBhandwaliMulyTotal.Text = 0
        lblKarachaDar.Text = ""
        lblGharpatti.Text = ""
        lblGhgarpattiTotal.Text = 0
        lblDiwabatti.Text = ""
        lblDiwabattiTotal.Text = 0
        lblArogyakar.Text = ""
        lblArogyakarTotal.Text = 0
        lblPaniPatti.Text = ""
        lblPanipattiTotal.Text = 0
        lblTotal.Text = ""
        lblTotalTotal.Text = 0
        ' The total-area calculation runs first only when isAutoCalcTotalJaga is set; otherwise
        ' the area already in the form is used.
        If isAutoCalcTotalJaga Then
            btnCalcTotal_Click(sender, e)
        End If
        ' The order matters. The construction lists and the vacant-land entries are gathered, the
        ' table is built, and the application is saved before the images and PrepareFerkarData are
        ' handled.
        AddDataToListRuntime()

        AddNonCalculatedKhaliJaga()

        btnBuildTable_Click(sender, e)
        SaveApplicationNEw(True)

        ' Old image rows are deleted before the grid is inserted again, so each save replaces the
        ' stored images instead of adding to them.
        DeleteImageData()
        btnUpdateImages_Click(sender, e)

        PrepareFerkarData(True)
        Me.Cursor = Cursors.Arrow
    End Sub
End Class
