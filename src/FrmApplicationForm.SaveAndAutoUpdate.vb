Imports System.Data.OleDb

Partial Public Class FrmApplicationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the entry for the next one while keeping the location typed above it, and proposes
    ''' the next serial number of that village.
    ''' </summary>
    Private Sub clearallcontrolsWithCMB()
        ' Saved before clearAllControls, which empties the location lists and reloads only
        ' districts. Writing the texts back keeps the same location for the next entry, even
        ' though the taluka, gram and village lists stay empty.
        Dim tmpDistrict As String = cmbDistrict.Text
        Dim tmpTaluka As String = cmbTaluka.Text
        Dim tmpGram As String = cmbGram.Text
        Dim tmpVillage As String = cmbVillage.Text
        clearAllControls()
        cmbDistrict.Text = tmpDistrict
        cmbTaluka.Text = tmpTaluka
        cmbGram.Text = tmpGram
        cmbVillage.Text = tmpVillage
        ' The serial is whatever CheckTotalRecordsWithVar returns for a query on this village.
        txtSrNo.Text = CheckTotalRecordsWithVar("Select * from tblApplication where App_Village=@tmpVar1", "tblApplication", cmbVillage.Text, Nothing)
        ' The property number starts as a copy of the serial and can be edited.
        txtPropNo.Text = txtSrNo.Text
    End Sub

    ''' <summary>
    ''' The option row of the tax table names the ticked options, in the check boxes' own text, as
    ''' the floor rows take their captions.
    ''' </summary>
    Private Sub SetOption()
        Dim tmpOption As String = ""
        ' The array order sets the word order. With cbUdyog and cbGotha ticked, the first pass
        ' gives Trim(" " & Udyog text) and the second appends " " & Gotha text. Trim drops only
        ' the leading space that comes from the empty start.
        For Each cb As CheckBox In New CheckBox() {cbUdyog, cbVyavsay, cbGharkul, cbGotha, cbNoTax}
            If cb.Checked Then tmpOption = Trim(tmpOption & " " & cb.Text)
        Next
        ' With nothing ticked, the label shows the same "-" placeholder that clearAllControls
        ' sets.
        If tmpOption = "" Then tmpOption = "-"
        lblOption.Text = tmpOption
    End Sub

    ''' <summary>
    ''' Writes the entry to tblApplication: a new row, or (UpdateMode) the live row of this serial
    ''' number, village and gram. Only the first three construction rows have columns.
    ''' </summary>
    Private Sub SaveApplication(UpdateMode As Boolean)
        ' Each array has three slots, one per construction column set. Slots without a list item
        ' store "", which the search code reads as no entry.
        Dim tmpType(2), tmpSide1(2), tmpSide2(2) As String
        For i As Integer = 0 To 2
            tmpType(i) = "" : tmpSide1(i) = "" : tmpSide2(i) = ""
            ' The three lists are read at the same index, so their counts are taken as equal.
            ' Items past the third are not saved. With one item the result is {item, "", ""}.
            If i < lstConstructionType1.Items.Count Then
                tmpType(i) = lstConstructionType1.Items(i)
                tmpSide1(i) = lstConstructionTypeSide1.Items(i)
                tmpSide2(i) = lstConstructionTypeSide2.Items(i)
            End If
        Next

        ' All 39 names pair one to one with the 39 values below, because each "?" is bound by
        ' position. Adding or moving a column means making the same change in sqlValues.
        Dim strColumns() As String = {"App_SrNo", "App_Name", "App_PropertyNo", "App_WifeName", "App_Bhogwatdar",
            "App_PloatSide1", "App_PloatSide2", "App_PloatSide3", "App_PloatSide4",
            "App_PlotTotalCountSide1", "App_PlotTotalCountSide2", "App_PlotTotalCountSide3", "App_PlotTotalCountSide4",
            "App_Sun1", "App_Sun2", "App_ConstructionType1", "App_ConstructionType2", "App_ConstructionType3",
            "App_ConstructionTypeSide1_1", "App_ConstructionTypeSide1_2", "App_ConstructionTypeSide1_3",
            "App_ConstructionTypeSide2_1", "App_ConstructionTypeSide2_2", "App_ConstructionTypeSide2_3",
            "App_txtFirstFloorSide1", "App_txtFirstFloorSide2", "App_txtSecondFloorSide1", "App_txtSecondFloorSide2",
            "App_WaterConnection", "App_Latrin", "App_Udyog", "App_Vyavsay", "App_NoTax", "App_Gharkul", "App_Gotha",
            "App_District", "App_Taluka", "App_Gram", "App_Village"}
        ' Val turns the serial text into a number, so "12" is stored as 12. The check boxes go in
        ' as Booleans.
        Dim sqlValues As New List(Of Object) From {Val(txtSrNo.Text), txtName.Text, txtPropNo.Text, txtWifeName.Text, txtBhogwatdar.Text,
            txtPlotSide1.Text, txtPlotSide2.Text, txtPlotSide3.Text, txtPlotSide4.Text,
            txtPlotTotalCountSide1.Text, txtPlotTotalCountSide2.Text, txtPlotTotalCountSide3.Text, txtPlotTotalCountSide4.Text,
            txtSun1.Text, txtSun2.Text, tmpType(0), tmpType(1), tmpType(2),
            tmpSide1(0), tmpSide1(1), tmpSide1(2), tmpSide2(0), tmpSide2(1), tmpSide2(2),
            txtFirstFloorSide1.Text, txtFirstFloorSide2.Text, txtSecondFloorSide1.Text, txtSecondFloorSide2.Text,
            cmbWaterConnection.Text, cmbLatrin.Text, cbUdyog.Checked, cbVyavsay.Checked, cbNoTax.Checked, cbGharkul.Checked, cbGotha.Checked,
            cmbDistrict.Text, cmbTaluka.Text, cmbGram.Text, cmbVillage.Text}

        Dim strSQL As String
        If UpdateMode = False Then
            ' Gives "Insert into tblApplication(App_SrNo,...,App_Village)values(?,...,?)" with 39
            ' placeholders.
            strSQL = "Insert into tblApplication(" & String.Join(",", strColumns) & ")values(" & String.Join(",", Enumerable.Repeat("?", strColumns.Length)) & ")"
        Else
            ' Joining with "=?," gives "App_SrNo=?,...,App_Village", and the trailing "=?"
            ' completes the last column. The row is found by the form's current serial, village
            ' and gram. The three key values are appended after the 39 SET values, which makes 42
            ' parameters in placeholder order.
            strSQL = "Update tblApplication set " & String.Join("=?,", strColumns) & "=? where App_SrNo=? and App_Village=? and App_Gram=? and App_IsDeleted=No"
            sqlValues.AddRange(New Object() {Val(txtSrNo.Text), cmbVillage.Text, cmbGram.Text})
        End If

        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSQL, cnn)
            ' Each "?" is bound in list order.
            For Each sqlValue As Object In sqlValues
                cmd.Parameters.Add(New OleDbParameter("?", sqlValue))
            Next
            cmd.ExecuteNonQuery()
        End Using
        DisconnectDatabase()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtName.Text = "" Then
            MsgBox("कृपया मालमत्ता धारकाचे नाव टाका!", MsgBoxStyle.Critical)
            txtName.Focus()
            Exit Sub
        End If
        If Not IsNumeric(txtSrNo.Text) Then
            MsgBox("अनु क्रमांक फक्त अंकामध्ये टाका!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            txtSrNo.Focus()
            Exit Sub
        End If
        ' The tax table is rebuilt from the current inputs before the row is written.
        btnBuildTable_Click(sender, e)
        SaveApplication(False)
        ' Saved once; New allows the next one.
        btnSave.Enabled = False
        MsgBox("नमुना साठविण्यात आला आहे!", MsgBoxStyle.Information)
    End Sub

    Private Sub BTNUPDATE_Click(sender As Object, e As EventArgs) Handles BTNUPDATE.Click
        ' Unlike Save, this returns without a message when the name is empty or the serial is not
        ' numeric.
        If txtName.Text = "" Or Not IsNumeric(txtSrNo.Text) Then Exit Sub
        btnBuildTable_Click(sender, e)
        ' Update mode matches only a live row with this serial, village and gram. If the serial
        ' was changed on the form, a different row is targeted.
        SaveApplication(True)
        MsgBox("आपला नमुना साठविण्यात आला आहे! धन्यवाद", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
    End Sub

    ''' <summary>
    ''' Prints the entries of the village with serial numbers txtFrom to txtTo.
    ''' </summary>
    Private Sub btnPrintRange_Click(sender As Object, e As EventArgs) Handles btnPrintRange.Click
        ' Both bounds must be numeric before the report query is built.
        If Not IsNumeric(txtFrom.Text) Or Not IsNumeric(txtTo.Text) Then
            MsgBox("कृपया अनु क्रमांक टाका!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली....")
            txtFrom.Focus()
            Exit Sub
        End If
        ' The report form opens borderless and fills the MDI parent.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None

        ' These shared variables are set before Show, so they hold this range when the report form
        ' opens.
        VarVillage = cmbVillage.Text
        ' Invariant formatting keeps a "." decimal point in the SQL. Doubling quotes keeps a name
        ' such as O'X inside its literal as 'O''X'. With From 5 and To 9 the query selects
        ' App_SrNo>=5 and App_SrNo<=9, ordered by serial.
        SqlForDirect = "Select * from tblApplication where App_SrNo>=" & Val(txtFrom.Text).ToString(Globalization.CultureInfo.InvariantCulture) & " and App_SrNo<=" & Val(txtTo.Text).ToString(Globalization.CultureInfo.InvariantCulture) & " and App_Village='" & Replace(cmbVillage.Text, "'", "''") & "' and App_Gram='" & Replace(cmbGram.Text, "'", "''") & "' and App_IsDeleted=No order by App_SrNo asc"
        ReportMode = "Summery"
        tmpPrintName = txtName.Text
        frmReport.Show()
    End Sub

    Private Sub btnSearchWindow_Click(sender As Object, e As EventArgs) Handles btnSearchWindow.Click
        pnlSearch.Show()
        pnlSearch.Focus()
    End Sub

    ' The search panel's lists cascade from district to taluka, gram and village, as on the new
    ' form's location lists.
    Private Sub cmbDistrict1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDistrict1.SelectedIndexChanged
        ' VarDist is set before the call so it holds the chosen district when the @VarDist query
        ' runs.
        VarDist = cmbDistrict1.Text
        AddItemsToComboBox("Select * from tblTalukaMaster where Taluka_District=@VarDist", cmbTaluka1, "Taluka_Name")
    End Sub

    Private Sub cmbTaluka1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTaluka1.SelectedIndexChanged
        VarTaluka = cmbTaluka1.Text
        ' The gram query filters on both taluka and district, so both shared variables are
        ' refreshed here.
        VarDist = cmbDistrict1.Text
        AddGramToComboBox("Select * from tblGram where (Gram_Taluka=@VarTaluka And Gram_District=@varDist)", cmbGram1, "Gram_Name")
    End Sub

    Private Sub cmbGram1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGram1.SelectedIndexChanged
        varGram = cmbGram1.Text
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram Order by Village_ID asc", cmbVillage1, "Village_Name", True)
    End Sub

    ''' <summary>
    ''' cmbsr and cmbList are filled together, so picking a serial number picks its name, whose
    ''' handler loads the entry.
    ''' </summary>
    Private Sub cmbsr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbsr.SelectedIndexChanged
        cmbList.SelectedIndex = cmbsr.SelectedIndex
    End Sub

    ' Start/Stop Update walk through the listed entries: Timer1 loads the next one, Timer2 saves
    ' it again (recalculated) and goes on, until the list ends.
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only Timer1 is started; it hands over to Timer2 after each load.
        Timer1.Enabled = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Both timers are disabled, so whichever step is pending does not fire.
        Timer1.Enabled = False
        Timer2.Enabled = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each timer switches itself off first, so only one step runs at a time.
        Timer1.Enabled = False
        ' The walk stops at the last item. With 10 items and SelectedIndex 9, 9+1>=10 exits
        ' without restarting Timer2. With nothing selected (-1) the walk starts at index 0.
        If cmbList.SelectedIndex + 1 >= cmbList.Items.Count Then Exit Sub
        ' Changing the selection raises cmbList_SelectedIndexChanged, which loads that record
        ' through SearchRecordFromSR1.
        cmbList.SelectedIndex = cmbList.SelectedIndex + 1
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        ' The loaded record is recalculated and written back over its own row before Timer1 moves
        ' on to the next one.
        btnBuildTable_Click(sender, e)
        SaveApplication(True)
        Timer1.Enabled = True
    End Sub

End Class
