' Lists the property records of one village in the current gram in a grid, lets the user tick
' records, and writes one set of tax changes to every ticked record at once. Load stores the
' encoded gram name in varGram and fills the village list. ShowDataToGrid decodes varGram for its
' query, so Load has to run first. Each enable checkbox switches its panel on or off. SaveData
' turns the enabled panels into SET fragments, some with positional parameters and some with
' inline values. It then runs one UPDATE on the ticked ids, followed by a second UPDATE that
' recomputes the gross totals. The two water-connection lists show a rate from tblWaterTax in a
' label, and SaveData reads that label back as the value it stores.
Imports System.Data.OleDb

Public Class frmModifyNamuna8
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Save button is enabled here when the grid has rows; with no rows, the panels are also
    ''' reset so no earlier choices carry over.
    ''' </summary>
    Private Sub btnShowData_Click(sender As Object, e As EventArgs) Handles btnShowData.Click
        Me.Cursor = Cursors.WaitCursor
        ShowDataToGrid()
        If dg1.Rows.Count > 0 Then
            btnSave.Enabled = True
        Else
            'Disable all components
            DisableAllPanels()
            btnSave.Enabled = False
        End If
        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Binds the grid to the records matching the village text and the decoded gram, adds the tick
    ''' column once, and sets column headers and widths.
    ''' </summary>
    Private Sub ShowDataToGrid()
        Try
            ConnectToDatabase()

            Dim sql As String
            Dim varVillageName = cmbVillage.Text
            Dim varGramName = DecodeString(varGram)
            sql = "SELECT id, App_SrNo, App_PropertyNo, App_Name, App_BhogwatdarName, App_17_Total1, App_18_Total1, App_19_total1, App_20_total1, App_20_total1_1 FROM tblApplicationNew WHERE App_Village = ? And App_Gram = ? order by App_SrNo Asc"
            Dim dataadapter As OleDbDataAdapter
            dataadapter = New OleDbDataAdapter(sql, cnn)
            ' OleDb binds ? placeholders by position, so these two AddWithValue calls must stay in
            ' the same order as App_Village and App_Gram in the WHERE clause; the names given are
            ' not used for matching.
            dataadapter.SelectCommand.Parameters.AddWithValue("App_Village", varVillageName)
            dataadapter.SelectCommand.Parameters.AddWithValue("App_Gram", varGramName)
            Dim table As New DataTable
            dataadapter.Fill(table)
            ' Setting DataSource regenerates the bound columns and raises dg1_DataBindingComplete,
            ' which applies the same header settings as the end of this method.
            dg1.DataSource = table
            dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Check if 'Chk' column already exists
            If dg1.Columns("chk") Is Nothing Then
                ' Add the checkbox column
                Dim Chk As New DataGridViewCheckBoxColumn
                Chk.HeaderText = "" ' Ensure the header is empty
                Chk.Width = 20
                Chk.Name = "chk"
                ' The tick column must stay at index 0: the read-only loop below leaves only index
                ' 0 editable, and AdjustHeaderCheckboxPosition measures the header cell of column
                ' 0.
                dg1.Columns.Insert(0, Chk)

                ' Add a CheckBox control to the DataGridView in the header
                Dim headerCheckbox As New CheckBox()
                headerCheckbox.Size = New Size(15, 15) ' Adjust size as needed
                AddHandler headerCheckbox.Click, AddressOf HeaderCheckbox_Clicked
                ' The header checkbox is a child control laid over the grid, not a grid cell.
                ' Other code finds it as the first CheckBox among dg1.Controls, so no other
                ' CheckBox should be added to the grid.
                dg1.Controls.Add(headerCheckbox)

                ' Adjust location of header checkbox
                AdjustHeaderCheckboxPosition()
            End If

            lblTotalRecords.Text = "Total Records: " & table.Rows.Count.ToString()
            ' Every column except index 0 becomes read-only, so the tick box is the only cell a
            ' user can change.
            For Each column As DataGridViewColumn In dg1.Columns
                ' Check if the column index is not 0
                If column.Index <> 0 Then
                    column.ReadOnly = True
                End If
            Next
        Catch ex As Exception
            ' Errors are only shown, not rethrown. The column setup after this block therefore
            ' still runs on whatever the grid already holds, and is skipped if it has no columns.
            MessageBox.Show("An error occurred: " & ex.Message)
        Finally
            DisconnectDatabase()

        End Try
        If dg1.Columns("id") Is Nothing Then Exit Sub
        ' These header texts, widths and the font duplicate dg1_DataBindingComplete. A column
        ' renamed in the SELECT must be changed in both places.
        dg1.Columns("id").Visible = False

        dg1.Columns("App_SrNo").HeaderText = "अ.क्र."
        dg1.Columns("App_SrNo").Width = 50
        dg1.Columns("App_PropertyNo").HeaderText = "मा. क्रमांक"
        dg1.Columns("App_PropertyNo").Width = 80
        dg1.Columns("App_Name").HeaderText = "मा. धारकाचे नाव"
        dg1.Columns("App_Name").DefaultCellStyle.Font = New Font(DefFont, 12)
        dg1.Columns("App_Name").Width = 220
        dg1.Columns("App_BhogwatdarName").HeaderText = "भोगवटदार"
        dg1.Columns("App_BhogwatdarName").Width = 110
        dg1.Columns("App_17_Total1").HeaderText = "घर कर"
        dg1.Columns("App_18_Total1").HeaderText = "दिवा कर"
        dg1.Columns("App_19_total1").HeaderText = "आ.कर"
        dg1.Columns("App_20_total1").HeaderText = "सा.पाणी कर"
        dg1.Columns("App_20_total1_1").HeaderText = "वि.पाणी कर"
    End Sub
    ''' <summary>
    ''' Places the header checkbox over the header cell of column 0. Row index -1 in
    ''' GetCellDisplayRectangle means the column header row.
    ''' </summary>
    Private Sub AdjustHeaderCheckboxPosition()
        Dim headerCheckbox As CheckBox = dg1.Controls.OfType(Of CheckBox)().FirstOrDefault()
        If headerCheckbox IsNot Nothing Then
            Dim cellRect As Rectangle = dg1.GetCellDisplayRectangle(0, -1, True)
            ' Centres the box in the cell. For example, a 20 by 25 header cell and a 15 by 15 box
            ' give offsets of 2.5 and 5. The Double 2.5 is narrowed to an Integer for Point, which
            ' rounds to even and gives 2.
            headerCheckbox.Location = New Point(cellRect.Location.X + (cellRect.Width - headerCheckbox.Width) / 2,
                                            cellRect.Location.Y + (cellRect.Height - headerCheckbox.Height) / 2)
        End If
    End Sub

    ''' <summary>
    ''' Copies the header checkbox state into the tick cell of every row, so one click ticks or
    ''' clears all records.
    ''' </summary>
    Private Sub HeaderCheckbox_Clicked(sender As Object, e As EventArgs)
        Dim headerCheckbox As CheckBox = CType(sender, CheckBox)
        Dim isChecked As Boolean = headerCheckbox.Checked

        ' EndEdit commits the cell being edited first, so its old value cannot overwrite the one
        ' set below.
        dg1.EndEdit()
        ' Loop through all rows and set the checkbox state based on the header checkbox
        For Each row As DataGridViewRow In dg1.Rows
            row.Cells("chk").Value = isChecked
        Next
    End Sub

    ''' <summary>
    ''' A checkbox cell keeps its new value pending while it is in edit mode. Committing it on the
    ''' click makes the tick visible to SaveData even if the cell never loses focus.
    ''' </summary>
    Private Sub dg1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg1.CellContentClick
        ' Check if the cell clicked is in the 'chk' column
        If e.ColumnIndex = dg1.Columns("chk").Index Then
            ' Commit the value of the cell immediately when clicked
            dg1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub


    ''' <summary>
    ''' Runs after each binding. It names the columns of the SELECT in ShowDataToGrid directly, so
    ''' those columns must exist in the bound table.
    ''' </summary>
    Private Sub dg1_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dg1.DataBindingComplete
        dg1.Columns("id").Visible = False
        dg1.Columns("App_SrNo").HeaderText = "अ.क्र."
        dg1.Columns("App_SrNo").Width = 50
        dg1.Columns("App_PropertyNo").HeaderText = "मा. क्रमांक"
        dg1.Columns("App_PropertyNo").Width = 80
        dg1.Columns("App_Name").HeaderText = "मा. धारकाचे नाव"
        dg1.Columns("App_Name").DefaultCellStyle.Font = New Font(DefFont, 12)
        dg1.Columns("App_Name").Width = 220
        dg1.Columns("App_BhogwatdarName").HeaderText = "भोगवटदार"
        dg1.Columns("App_BhogwatdarName").Width = 110
        dg1.Columns("App_17_Total1").HeaderText = "घर कर"
        dg1.Columns("App_18_Total1").HeaderText = "दिवा कर"
        dg1.Columns("App_19_total1").HeaderText = "आ.कर"
        dg1.Columns("App_20_total1").HeaderText = "सा.पाणी कर"
        dg1.Columns("App_20_total1_1").HeaderText = "वि.पाणी कर"
    End Sub

    Private Sub cbWater1_CheckedChanged(sender As Object, e As EventArgs) Handles cbWater1.CheckedChanged
        ' CheckState converts to Boolean as Unchecked to False and Checked or Indeterminate to
        ' True, which enables the panel whenever the box shows a tick.
        pnlWater1.Enabled = cbWater1.CheckState
        If cbWater1.CheckState = CheckState.Unchecked Then
            ' Clearing the list raises cmbWaterConnection_SelectedIndexChanged, which writes the
            ' rate for index -1 (0) into lblPanikar1. The "--" assignment comes after that, so it
            ' is what remains shown.
            cmbWaterConnection.SelectedIndex = -1
            lblPanikar1.Text = "--"
        End If
    End Sub
    ''' <summary>
    ''' Turns off every tax panel and clears the values inside them. The enable checkboxes
    ''' themselves keep their state. The list resets fire the water-rate handlers, so each reset
    ''' leaves 0 in its rate label.
    ''' </summary>
    Private Sub DisableAllPanels()
        pnlWater1.Enabled = False
        pnlWater2.Enabled = False
        pnlDiwakar.Enabled = False
        pnlGharkul.Enabled = False
        pnlNoTax.Enabled = False
        pnlSafaikar.Enabled = False
        pnlToilet.Enabled = False
        pnlToiletkar.Enabled = False

        cmbWaterConnection.SelectedIndex = -1
        cmbWaterConnection1.SelectedIndex = -1
        cmbLatrin.SelectedIndex = -1
        cmbGharkul.SelectedIndex = -1
        cbDiwakar.Checked = False
        cbNoTax.Checked = False
        cbSafaiKar.Checked = False
        cbToiletKar.Checked = False
    End Sub

    Private Sub frmModifyNamuna8_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' varGram and VarTaluka are stored encoded from the splash labels. ShowDataToGrid decodes
        ' varGram again for its query.
        varGram = EncodeString(frmSplash.lblGram.Text.ToString)
        VarTaluka = EncodeString(frmSplash.lblTaluka.Text.ToString)
        'Add Village Names
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram order by Village_ID asc", cmbVillage, "Village_Name", True)
        ' Selecting the first village gives cmbVillage.Text a value before the first Show click.
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If
        DisableAllPanels()
        btnSave.Enabled = False
    End Sub

    Private Sub cbWater2_CheckedChanged(sender As Object, e As EventArgs) Handles cbWater2.CheckedChanged
        pnlWater2.Enabled = cbWater2.CheckState
        If cbWater2.CheckState = CheckState.Unchecked Then
            cmbWaterConnection1.SelectedIndex = -1
            lblPanikar2.Text = "--"
        End If
    End Sub

    Private Sub cbToilet_CheckedChanged(sender As Object, e As EventArgs) Handles cbToilet.CheckedChanged
        pnlToilet.Enabled = cbToilet.CheckState
        If cbToilet.CheckState = CheckState.Unchecked Then
            cmbLatrin.SelectedIndex = -1
        End If
    End Sub

    Private Sub cbGharkul_CheckedChanged(sender As Object, e As EventArgs) Handles cbGharkul.CheckedChanged
        pnlGharkul.Enabled = cbGharkul.CheckState
        If cbGharkul.CheckState = CheckState.Unchecked Then
            cmbGharkul.SelectedIndex = -1
        End If
    End Sub

    Private Sub cbDiwakarEnable_CheckedChanged(sender As Object, e As EventArgs) Handles cbDiwakarEnable.CheckedChanged
        pnlDiwakar.Enabled = cbDiwakarEnable.CheckState
        If cbDiwakarEnable.CheckState = CheckState.Unchecked Then
            cbDiwakar.Checked = False
        End If
    End Sub

    Private Sub cbSafaikarEnable_CheckedChanged(sender As Object, e As EventArgs) Handles cbSafaikarEnable.CheckedChanged
        pnlSafaikar.Enabled = cbSafaikarEnable.CheckState
        If cbSafaikarEnable.CheckState = CheckState.Unchecked Then
            cbSafaiKar.Checked = False
        End If
    End Sub

    Private Sub cbToiletkarEnable_CheckedChanged(sender As Object, e As EventArgs) Handles cbToiletkarEnable.CheckedChanged
        pnlToiletkar.Enabled = cbToiletkarEnable.CheckState
        If cbToiletkarEnable.CheckState = CheckState.Unchecked Then
            cbToiletKar.Checked = False
        End If
    End Sub

    Private Sub cbNotaxEnable_CheckedChanged(sender As Object, e As EventArgs) Handles cbNotaxEnable.CheckedChanged
        pnlNoTax.Enabled = cbNotaxEnable.CheckState
        If cbNotaxEnable.CheckState = CheckState.Unchecked Then
            cbNoTax.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the tax UPDATE from the enabled groups. Rin1, Rin2 and Cin1 use ? placeholders, whose
    ''' values go into updateParams in that fixed order. The other fragments carry their values
    ''' inline. Any failed validation exits before the database is touched.
    ''' </summary>
    Private Sub SaveData()
        'Create Query based on checked items in the form
        Dim sqlUpdateTax As String = ""
        Dim Rin1 As String = "" 'generic code for normal water tax
        Dim Rin2 As String = "" 'generic code for special water tax
        Dim Cin1 As String = ""
        Dim Cin2 As String = ""
        Dim varGharkul As String = ""
        Dim varDiwakar As String = ""
        Dim varSafaiKar As String = ""
        Dim varToiletKar As String = ""
        Dim varNoTax As String = ""
        Dim sqlUpdateGrossTax As String = ""
        Dim updateParams As New List(Of Object)
        ' The first water-connection list is validated only when its group is enabled. An empty
        ' choice marks the panel red and stops the save; a valid pass restores DarkBlue.
        If cbWater1.Checked = True Then
            If cmbWaterConnection.SelectedIndex = -1 Then
                MsgBox("कृपया पाणीकर कोणता लावायचा आहे तो निवडा!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली...")
                cmbWaterConnection.Select()
                pnlWater1.ForeColor = Color.Red

                Exit Sub
            Else
                pnlWater1.ForeColor = Color.DarkBlue
                Dim varR20 As Double
                ' The stored rate is the number the list handler put in lblPanikar1 (for example
                ' "120"), not a fresh read from tblWaterTax.
                varR20 = CDbl(lblPanikar1.Text)
                ' This adds four parameters, in order: connection text, the rate for App_20, the
                ' same rate for App_20_total1, and the list index as text. The exemption code
                ' below relies on positions 1 and 2 being the two rate copies.
                Rin1 = " App_WaterConnection=?,App_20=?,App_20_total1=?,App_WaterConnectionIndex=?"
                updateParams.Add(cmbWaterConnection.Text)
                updateParams.Add(CStr(varR20))
                updateParams.Add(CStr(varR20))
                updateParams.Add(CStr(cmbWaterConnection.SelectedIndex))

            End If
        Else
            Rin1 = ""
            cmbWaterConnection.SelectedIndex = -1
        End If

        If cbWater2.Checked = True Then
            If cmbWaterConnection1.SelectedIndex = -1 Then
                MsgBox("कृपया पाणीकर कोणता लावायचा आहे तो निवडा!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली...")
                cmbWaterConnection1.Select()
                pnlWater2.ForeColor = Color.Red
                Exit Sub
            Else
                pnlWater2.ForeColor = Color.DarkBlue
                Dim varR23 As Double
                varR23 = CDbl(lblPanikar2.Text)
                ' These are four more parameters in the same layout. They follow water 1's four
                ' when both groups are enabled, or start at position 0 otherwise.
                Rin2 = " App_WaterConnection1=?,App_20_1=?,App_20_total1_1=?,App_WaterConnectionIndex1=?"
                updateParams.Add(cmbWaterConnection1.Text)
                updateParams.Add(CStr(varR23))
                updateParams.Add(CStr(varR23))
                updateParams.Add(CStr(cmbWaterConnection1.SelectedIndex))
            End If
        Else
            Rin2 = ""
        End If
        '-----------------------------------------------------------------------
        If cbToilet.Checked = True Then
            If cmbLatrin.SelectedIndex = -1 Then
                MsgBox("कृपया शौच्चालय आहे किवा नाही ते निवडा!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली...")
                cmbLatrin.Select()
                pnlToilet.ForeColor = Color.Red
                Exit Sub
            Else
                pnlToilet.ForeColor = Color.DarkBlue
                Cin1 = " App_Latrin=?"
                updateParams.Add(cmbLatrin.Text)
            End If
        Else
            Cin1 = ""
        End If

        '-----------------------------------------------------------------------
        If cbGharkul.Checked = True Then
            If cmbGharkul.SelectedIndex = -1 Then
                MsgBox("कृपया घरकुल आहे किवा नाही ते निवडा!", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली...")
                cmbGharkul.Select()
                pnlGharkul.ForeColor = Color.Red
                Exit Sub
            Else
                pnlGharkul.ForeColor = Color.DarkBlue
                Dim varG2 As Boolean = False 'for gharkul
                ' Index 0 maps to False and index 1 to True; any other index keeps the False
                ' default.
                If cmbGharkul.SelectedIndex = 0 Then
                    varG2 = False
                ElseIf cmbGharkul.SelectedIndex = 1 Then
                    varG2 = True
                ElseIf cmbGharkul.SelectedIndex = 0 Then
                    varG2 = False
                End If

                ' Concatenation turns the Boolean into the text True or False, so the fragment
                ' reads, for example, " App_Gharkul=True".
                varGharkul = " App_Gharkul=" & varG2 & ""

            End If
        Else
            varGharkul = ""
        End If
        '-----------------------------------------------------------------------

        If cbDiwakarEnable.Checked = True Then
            ' Both branches write the same fragment. Only App_IsDiwakar follows the checkbox; the
            ' lighting and health rate columns are set to '0' either way.
            If cbDiwakar.Checked = True Then
                Dim varDiwakarKadhaBool As Boolean = False
                varDiwakarKadhaBool = cbDiwakar.CheckState
                varDiwakar = " App_IsDiwakar=" & varDiwakarKadhaBool & ",App_18='0',App_18_Total1='0',App_19='0',App_19_total1='0' "
            ElseIf cbDiwakar.Checked = False Then
                Dim varDiwakarKadhaBool As Boolean = False
                varDiwakarKadhaBool = cbDiwakar.CheckState
                varDiwakar = " App_IsDiwakar=" & varDiwakarKadhaBool & ",App_18='0',App_18_Total1='0',App_19='0',App_19_total1='0' "
            Else
                varDiwakar = ""
            End If
        Else
            varDiwakar = ""
        End If

        If cbSafaikarEnable.Checked = True Then
            'Get sarvajanik safaikar
            If cbSafaiKar.Checked = False Then
                Dim varSarvajanikSafai As Double = 0.0
                Dim varSafaiKarKadhaBool As Boolean
                varSafaiKarKadhaBool = cbSafaiKar.CheckState
                varSafaiKar = " App_SafaiKarChalu=0,App_SafaiKarEkun=0,App_IsSafaiKar=" & varSafaiKarKadhaBool & ""
            ElseIf cbSafaiKar.Checked = True Then
                Dim varSafaiKar00 As Double = 0.0
                Dim varSafaiKarKadhaBool As Boolean
                varSafaiKarKadhaBool = cbSafaiKar.CheckState
                varSafaiKar = " App_IsSafaiKar=" & varSafaiKarKadhaBool & ""
            End If
        Else
            varSafaiKar = ""
        End If


        If cbToiletkarEnable.Checked = True Then
            ' Works the same way as the sanitation levy: unticked zeroes App_LatrinKarChalu and
            ' App_LatrinKarEkun, and ticked sets only App_IsLatrinKar.
            If cbToiletKar.Checked = False Then
                Dim varLatrinkarChalu As Double = 0.0
                Dim varLatrinKarKadhaBool As Boolean
                varLatrinKarKadhaBool = cbToiletKar.CheckState
                varToiletKar = " App_LatrinKarChalu=0,App_LatrinKarEkun=0,App_IsLatrinKar=" & varLatrinKarKadhaBool & ""
            ElseIf cbToiletKar.Checked = True Then
                Dim varLatrinkarChalu As Double = 0.0
                Dim varLatrinKarKadhaBool As Boolean
                varLatrinKarKadhaBool = cbToiletKar.CheckState
                varToiletKar = " App_IsLatrinKar=" & varLatrinKarKadhaBool & ""
            End If
        Else
            varToiletKar = ""
        End If

        'Get the value of no tax, if ticked set sarvajanik & water tax to zero else ignore
        'No Tax - If the check is enabled then- check for toilet and sarvajanik safaikar.
        'If checked set to zero else ignore it.
        If cbNotaxEnable.Checked = True Then
            If cbNoTax.Checked = True Then
                ' An exemption zeroes the house tax, lighting, health, both water taxes and both
                ' levies, and sets App_NoTax.
                ' A column may be set only once in one UPDATE, so columns an earlier ticked group
                ' already assigns are left out here, and ticked water rates are set to 0.
                varNoTax = "App_NoTax=True,App_17='0',App_17_Total1='0'"
                If Not varToiletKar.Contains("App_LatrinKarChalu") Then varNoTax &= ",App_LatrinKarChalu=0,App_LatrinKarEkun=0"
                If Not varSafaiKar.Contains("App_SafaiKarChalu") Then varNoTax &= ",App_SafaiKarChalu=0,App_SafaiKarEkun=0"
                If varDiwakar = "" Then varNoTax &= ",App_18='0',App_18_Total1='0',App_19='0',App_19_total1='0'"
                ' Water 1 occupies parameters 0 to 3, so positions 1 and 2 are its two rate
                ' copies. They are set to "0" in place, because App_20 and App_20_total1 already
                ' appear in Rin1.
                If Rin1 <> "" Then
                    updateParams(1) = "0"
                    updateParams(2) = "0"
                Else
                    varNoTax &= ",App_20='0',App_20_total1='0'"
                End If
                If Rin2 <> "" Then
                    ' With both water groups enabled, the list is [conn1, r1, r1, idx1, conn2, r2,
                    ' r2, idx2] and w2 is 4, so positions 5 and 6 become "0". With only water 2
                    ' enabled, w2 is 0 and positions 1 and 2 are set.
                    Dim w2 As Integer = If(Rin1 <> "", 4, 0)
                    updateParams(w2 + 1) = "0"
                    updateParams(w2 + 2) = "0"
                Else
                    varNoTax &= ",App_20_1='0',App_20_total1_1='0'"
                End If
            ElseIf cbNoTax.Checked = False Then
                ' Clearing the exemption resets only App_NoTax; rates zeroed by an earlier
                ' exemption are not restored.
                varNoTax = "App_NoTax=False"
            End If
        Else
            varNoTax = ""
        End If

        Dim selectedIds As New List(Of Integer)

        ' Loop through the rows and collect the ids of the checked checkboxes
        For Each row As DataGridViewRow In dg1.Rows
            ' A tick cell that was never touched holds Nothing, which Convert.ToBoolean treats as
            ' False, so untouched rows are skipped.
            If Convert.ToBoolean(row.Cells("Chk").Value) = True Then
                Dim id As Integer = Convert.ToInt32(row.Cells("id").Value)
                selectedIds.Add(id)
            End If
        Next

        ' Convert the list of ids to a comma-separated string
        If selectedIds.Count > 0 Then
            ' Ids 3, 7 and 12 give "3,7,12" for the IN list. Each id passed through
            ' Convert.ToInt32, so the text holds only digits and commas.
            Dim idsString As String = String.Join(",", selectedIds)

            ' Each non-empty fragment gets a trailing comma only if some later fragment is
            ' non-empty. For example, with just Cin1 and varNoTax set, Cin1 becomes "
            ' App_Latrin=?," and the SET reads "App_Latrin=?, App_NoTax=False". Empty fragments
            ' add only spaces.
            If Rin1 <> "" Then
                If Rin2 <> "" Or Cin1 <> "" Or varGharkul <> "" Or varDiwakar <> "" Or varSafaiKar <> "" Or varToiletKar <> "" Or varNoTax <> "" Then Rin1 = Rin1 & ","
            End If
            If Rin2 <> "" Then

                If Cin1 <> "" Or varGharkul <> "" Or varDiwakar <> "" Or varSafaiKar <> "" Or varToiletKar <> "" Or varNoTax <> "" Then Rin2 = Rin2 & ","
            End If

            If Cin1 <> "" Then
                If varGharkul <> "" Or varDiwakar <> "" Or varSafaiKar <> "" Or varToiletKar <> "" Or varNoTax <> "" Then Cin1 = Cin1 & ","

            End If

            If varGharkul <> "" Then
                If varDiwakar <> "" Or varSafaiKar <> "" Or varToiletKar <> "" Or varNoTax <> "" Then varGharkul = varGharkul & ","

            End If

            If varDiwakar <> "" Then
                If varSafaiKar <> "" Or varToiletKar <> "" Or varNoTax <> "" Then varDiwakar = varDiwakar & ","

            End If

            If varSafaiKar <> "" Then
                If varToiletKar <> "" Or varNoTax <> "" Then varSafaiKar = varSafaiKar & ","
            End If

            If varToiletKar <> "" Then
                If varNoTax <> "" Then varToiletKar = varToiletKar & ","
            End If

            ' Recomputes App_TotalGrossTax, App_21_Total1 and App_21 as one shared sum. The five
            ' rate totals go through IsNull and Val, so null counts as 0 and text becomes a
            ' number. The two levy totals are added as stored. For example, 100, 20, null, 50 and
            ' null with levies of 10 and 5 give 185 in all three columns.
            sqlUpdateGrossTax = "UPDATE tblApplicationNew SET App_TotalGrossTax = IIf(IsNull(App_17_Total1), 0, Val(App_17_Total1)) + " &
    " IIf(IsNull(App_18_Total1), 0, Val(App_18_Total1)) + " &
    " IIf(IsNull(App_19_Total1), 0, Val(App_19_Total1)) + " &
    " IIf(IsNull(App_20_Total1), 0, Val(App_20_Total1)) + " &
    " IIf(IsNull(App_20_total1_1), 0, Val(App_20_total1_1)) + " &
    " App_LatrinKarEkun + App_SafaiKarEkun, " &
    "App_21_Total1 = IIf(IsNull(App_17_Total1), 0, Val(App_17_Total1)) + " &
    " IIf(IsNull(App_18_Total1), 0, Val(App_18_Total1)) + " &
    " IIf(IsNull(App_19_Total1), 0, Val(App_19_Total1)) + " &
    " IIf(IsNull(App_20_Total1), 0, Val(App_20_Total1)) + " &
    " IIf(IsNull(App_20_total1_1), 0, Val(App_20_total1_1)) + " &
    "App_LatrinKarEkun + App_SafaiKarEkun, " &
    " App_21 = IIf(IsNull(App_17_Total1), 0, Val(App_17_Total1)) + " &
    " IIf(IsNull(App_18_Total1), 0, Val(App_18_Total1)) + " &
    " IIf(IsNull(App_19_Total1), 0, Val(App_19_Total1)) + " &
    " IIf(IsNull(App_20_Total1), 0, Val(App_20_Total1)) + " &
    " IIf(IsNull(App_20_total1_1), 0, Val(App_20_total1_1)) + " &
    "App_LatrinKarEkun + App_SafaiKarEkun " &
    " WHERE id IN (" & idsString & ")"

            ' Positional ? marks appear only in Rin1, Rin2 and Cin1, in that order, matching the
            ' order of updateParams.
            sqlUpdateTax = "UPDATE tblApplicationNew SET " & Rin1 & " " & Rin2 & " " & Cin1 & " " & varGharkul & " " & varDiwakar & " " & varSafaiKar & " " & varToiletKar & " " & varNoTax & " WHERE id IN (" & idsString & ")"

        Else
            ' With no ticked record, nothing is written and no group values are applied.
            MsgBox("कृपया मालमता धारक निवडा", MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली..")
            Exit Sub
        End If

        'Here validate! if all boxes are empty
        If cbWater1.Checked = False And cbWater2.Checked = False And cbToilet.Checked = False And cbGharkul.Checked = False And cbDiwakarEnable.Checked = False And cbSafaikarEnable.Checked = False And cbNotaxEnable.Checked = False And cbToiletkarEnable.Checked = False Then
            sqlUpdateTax = ""
        Else
            Dim cmd As OleDbCommand = Nothing
            Try
                ConnectToDatabase()
                cmd = New OleDbCommand(sqlUpdateTax, cnn)
                ' Each value is bound by position, not by the "?" name, so the list order must
                ' match the order of the ? marks in sqlUpdateTax.
                For Each paramValue As Object In updateParams
                    cmd.Parameters.AddWithValue("?", paramValue)
                Next
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MessageBox.Show("An error occurred: " & ex.Message)
                ' Exiting on an error also skips the success message and the gross-total recompute
                ' below.
                Exit Sub
            Finally
                DisconnectDatabase()
            End Try
            MsgBox("माहिती अपडेट करण्यात आली आहे, धन्यवाद!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली...")
            'Now update new tax
            ConnectToDatabase()
            Dim cmd20 As OleDbCommand
            cmd20 = New OleDbCommand(sqlUpdateGrossTax, cnn)
            cmd20.ExecuteNonQuery()
            cmd = Nothing
            cmd20 = Nothing
            DisconnectDatabase()
        End If

    End Sub

    Private Sub cmbWaterConnection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWaterConnection.SelectedIndexChanged
        Me.Cursor = Cursors.WaitCursor
        ' The Double returned is turned into label text. SaveData later parses that text with
        ' CDbl.
        lblPanikar1.Text = CheckWaterTax(cmbWaterConnection.SelectedIndex)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Reads the single tblWaterTax row with Water_ID=1 and returns one of its seven rates by list
    ''' position. For example, index 2 returns Water_VyavsayikTax. Any other index, such as -1 after
    ''' a list is cleared, returns 0.0, and a missing row leaves every rate at 0.0.
    ''' </summary>
    Private Function CheckWaterTax(cmbIndex As Integer) As Double

        Dim varR21 As Double = 0.0
        Dim varR21_1 As Double = 0.0
        Dim varR21_2 As Double = 0.0
        Dim varR21_3 As Double = 0.0
        Dim varR21_4 As Double = 0.0
        Dim varR21_5 As Double = 0.0
        Dim varR21_6 As Double = 0.0
        Dim cmd32 As OleDbCommand = Nothing
        Dim qry As String = ""

        qry = "Select * from tblWaterTax where Water_ID=1"
        ' A connection is opened and closed on each call, including the calls raised when the
        ' lists are reset.
        ConnectToDatabase()
        cmd32 = New OleDbCommand(qry, cnn)

        Dim dr As OleDbDataReader
        dr = cmd32.ExecuteReader
        If dr.Read() Then
            varR21 = dr("Water_NormalTax")
            varR21_1 = dr("Water_SpecialTax")
            varR21_2 = dr("Water_VyavsayikTax")
            varR21_3 = dr("Water_KarasPatrNasleliImaratTax")
            varR21_4 = dr("Water_NormalTax1")
            varR21_5 = dr("Water_NormalTax2")
            varR21_6 = dr("Water_NormalTax3")
        End If
        dr.Close()
        DisconnectDatabase()

        If cmbIndex = 0 Then
            Return varR21
        ElseIf cmbIndex = 1 Then
            Return varR21_1
        ElseIf cmbIndex = 2 Then
            Return varR21_2

        ElseIf cmbIndex = 3 Then
            Return varR21_3

        ElseIf cmbIndex = 4 Then
            Return varR21_4

        ElseIf cmbIndex = 5 Then
            Return varR21_5
        ElseIf cmbIndex = 6 Then
            Return varR21_6
        Else
            Return 0.0

        End If

    End Function

    Private Sub cmbWaterConnection1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWaterConnection1.SelectedIndexChanged
        Me.Cursor = Cursors.WaitCursor
        lblPanikar2.Text = CheckWaterTax(cmbWaterConnection1.SelectedIndex)
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Me.Cursor = Cursors.WaitCursor
        If dg1.Rows.Count > 0 Then

        Else
            MsgBox("कृपया मालमत्ता धारक सिलेक्ट करा ")
        End If
        ' SaveData runs even when the grid is empty. With no rows, no id is collected, so it stops
        ' at its own check for ticked records unless a group validation stops it first.
        SaveData()
        Me.Cursor = Cursors.Arrow
    End Sub
End Class
