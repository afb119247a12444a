' Loads and saves the program's rate tables and display settings through one form. On load,
' DisplayData copies single fields from several tables into text boxes, DisplayConstDeatilsInDG
' binds tblConstructionRate to the grid dg1, and shared global flags are pushed into check boxes
' and combo boxes. Saving runs UpdateRecord, UpdateDetailsFromDG and UpdatetblConfig in that
' order. UpdatetblConfig then copies the saved control values back into the globals, so the rest
' of the program sees the new settings without a reload. Apart from tblConstructionRate, every
' table is read and written at its row with ID 1.
Imports System.Data.OleDb

Partial Public Class frmRateMaster
    Inherits System.Windows.Forms.Form

    Private Sub frmRateMaster_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Text boxes and the grid are filled before the settings controls. Their contents come
        ' from the database, while the settings controls below come from globals already in
        ' memory.
        Call DisplayData()

        Call DisplayConstDeatilsInDG()
        cbTip.Checked = ISTip
        cbDT.Checked = isDT
        cbSachivSarpanch.Checked = isGPName
        cbStamp.Checked = isStamp
        cbChatursima.Checked = ISChatursima
        txtTip.Text = Namuna8Tip

        cmbDiwaArogyaTax.SelectedIndex = GharDiwaIndex
        cmbKhaliJagaDiwa.SelectedIndex = DiwaArogyaOnKhaliJaga 'Arogya tax 
        ' FormulaNumber 1 ticks the second formula box. Any other value, including 0 or an
        ' unexpected number, falls back to the first box.
        If FormulaNumber = 0 Then
            cbFormulaNo2.Checked = False : cbFormulaNo1.Checked = True
        ElseIf FormulaNumber = 1 Then
            cbFormulaNo2.Checked = True : cbFormulaNo1.Checked = False
        Else
            cbFormulaNo2.Checked = False : cbFormulaNo1.Checked = True
        End If


        cbNamuna9KDate.Checked = is9KDate
        cbMagniNoticeDate.Checked = isMagniNoticeDate
        cbAutoCalculateTotalJaga.Checked = isAutoCalcTotalJaga

        cbMalmattaTip.Checked = isMalmattaVarnanTIP
        ' An empty DiwaArogyaOnManora is compared as text and selects the first entry. Otherwise
        ' its value is used directly as the index, for example "2" selects the third item.
        If DiwaArogyaOnManora = "" Then cmbManoreDiwa.SelectedIndex = 0 Else cmbManoreDiwa.SelectedIndex = DiwaArogyaOnManora

        cmbLangSupport.SelectedIndex = LanguageSupport
        cmbMalmattaVarnanBhasha.SelectedIndex = LanguageSupportMalmattaVarnan


        Call LoadSchemeDetailsInComboBox()
    End Sub

    ''' <summary>
    ''' Each control gets one column from one row through CheckFieldData. Rows are chosen by a fixed
    ''' where clause, so a missing row leaves whatever CheckFieldData returns for no match.
    ''' </summary>
    Private Sub DisplayData()
        txtRate1_1.Text = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", " where Rate_ID=1")
        txtRate1_2.Text = CheckFieldData("tblConstructionRate", "Rate_ExtraSpaceRate", " where Rate_ID=1")
        txtRate1.Text = CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_ID=1")
        txtType1.Text = CheckFieldData("tblConstructionRate", "Rate_type", " where Rate_ID=1")

        txtRate2_1.Text = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", " where Rate_ID=2")
        txtRate2_2.Text = CheckFieldData("tblConstructionRate", "Rate_ExtraSpaceRate", " where Rate_ID=2")
        txtRate2.Text = CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_ID=2")
        txtType2.Text = CheckFieldData("tblConstructionRate", "Rate_type", " where Rate_ID=2")

        txtRate3_1.Text = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", " where Rate_ID=3")
        txtRate3_2.Text = CheckFieldData("tblConstructionRate", "Rate_ExtraSpaceRate", " where Rate_ID=3")
        txtRate3.Text = CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_ID=3")
        txtType3.Text = CheckFieldData("tblConstructionRate", "Rate_type", " where Rate_ID=3")

        txtRate4_1.Text = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", " where Rate_ID=4")
        txtRate4_2.Text = CheckFieldData("tblConstructionRate", "Rate_ExtraSpaceRate", " where Rate_ID=4")
        txtRate4.Text = CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_ID=4")
        txtType4.Text = CheckFieldData("tblConstructionRate", "Rate_type", " where Rate_ID=4")

        ' The fifth and sixth sets of boxes read Rate_ID 6 and 7, so no text box here shows
        ' Rate_ID 5.
        txtRate5_1.Text = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", " where Rate_ID=6")
        txtRate5_2.Text = CheckFieldData("tblConstructionRate", "Rate_ExtraSpaceRate", " where Rate_ID=6")
        txtRate5.Text = CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_ID=6")
        txtType5.Text = CheckFieldData("tblConstructionRate", "Rate_type", " where Rate_ID=6")

        txtRate6_1.Text = CheckFieldData("tblConstructionRate", "Rate_ConstructionRate", " where Rate_ID=7")
        txtRate6_2.Text = CheckFieldData("tblConstructionRate", "Rate_ExtraSpaceRate", " where Rate_ID=7")
        txtRate6.Text = CheckFieldData("tblConstructionRate", "Rate_Kimat", " where Rate_ID=7")
        txtType6.Text = CheckFieldData("tblConstructionRate", "Rate_type", " where Rate_ID=7")


        txtOpenPlotRate1.Text = CheckFieldData("tblOpenPlotRate", "OpenPlot_1To500SqftRate", " where OpenPlot_ID=1")
        txtOpenPlotRate2.Text = CheckFieldData("tblOpenPlotRate", "OpenPlot_501To1000SqftRate", " where OpenPlot_ID=1")
        txtOpenPlotRate3.Text = CheckFieldData("tblOpenPlotRate", "OpenPlot_1001To1500SqftRate", " where OpenPlot_ID=1")
        txtOpenPlotRate4.Text = CheckFieldData("tblOpenPlotRate", "OpenPlot_Above1500Rate", " where OpenPlot_ID=1")

        txtElect1.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Elect", " where EH_ID=1")
        txtHealth1.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Health", " where EH_ID=1")
        txtSafai1.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Safai", " where EH_ID=1")
        txtLatrin1.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_1TO300_Latrin", " where EH_ID=1")

        txtElect2.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Elect", " where EH_ID=1")
        txtHealth2.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Health", " where EH_ID=1")
        txtSafai2.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Safai", " where EH_ID=1")
        txtLatrin2.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_301TO700_Latrin", " where EH_ID=1")

        txtElect3.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Elect", " where EH_ID=1")
        txtHealth3.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Health", " where EH_ID=1")
        txtSafai3.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Safai", " where EH_ID=1")
        txtLatrin3.Text = CheckFieldData("tblElectricityAndHealthTax", "EH_ABOVE700_Latrin", " where EH_ID=1")

        txtNormalWater.Text = CheckFieldData("tblWaterTax", "Water_NormalTax", " where Water_ID=1")
        txtSpecialWater.Text = CheckFieldData("tblWaterTax", "Water_SpecialTax", " where Water_ID=1")
        txtVyavsayik.Text = CheckFieldData("tblWaterTax", "Water_VyavsayikTax", " where Water_ID=1")
        txtKarasPAtr.Text = CheckFieldData("tblWaterTax", "Water_KarasPatrNasleliImaratTax", " where Water_ID=1")

        TxtNormalWater1.Text = CheckFieldData("tblWaterTax", "Water_NormalTax1", " where Water_ID=1")
        TxtNormalWater2.Text = CheckFieldData("tblWaterTax", "Water_NormalTax2", " where Water_ID=1")
        TxtNormalWater3.Text = CheckFieldData("tblWaterTax", "Water_NormalTax3", " where Water_ID=1")

        ' Columns are aliased to short names (ID, Duration, Val1, Val2), and those names become
        ' the grid headers.
        AttachDataGrid(dgGhasara, "Select Ghasara_DurationID as ID,Ghasara_Duration as Duration,Ghasara_Value1 as Val1,Ghasara_Value2 as Val2 from tblGhasaraMaster", "tblGhasaraMaster")
        dgGhasara.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        dgGhasara.RowHeadersVisible = False

        ' Rate_Jamin is shown here but UpdateRecord never writes it back. It is saved only from
        ' the grid row handled in UpdateDetailsFromDG.
        txtjamin.Text = CheckFieldData("tblRate", "Rate_Jamin", " where id=1")
        txtJaminKaracheDar.Text = CheckFieldData("tblRate", "Rate_JaminKaracheDar", " where id=1")
        txtPenoltiCharges.Text = CheckFieldData("tblRate", "Rate_Penalty", " where id=1")
        txtNoteceFees.Text = CheckFieldData("tblRate", "Rate_NoticeFees", " where id=1")
        txtWarantFees.Text = CheckFieldData("tblRate", "Rate_WarrantFees", " where id=1")

        txtFerkarAkarniYear.Text = CheckFieldData("tblSetting", "Setting_FerkarAkarniYR", " where id=1")
        txtStartNumber.Text = CheckFieldData("tblConfig", "Setting_StartingNumber", " where Setting_ID=1")
        ' The stored setting is text, and assigning it to Checked relies on Visual Basic
        ' converting that string to Boolean.
        cbRoundUpN8.Checked = CheckFieldData("tblConfig", "Setting_RoundNumber", " where Setting_ID=1")

    End Sub

    ''' <summary>
    ''' Writes the open-plot, electricity/health and water text boxes with concatenated SQL,
    ''' doubling each single quote so that a quote in the input stays inside the string literal. The
    ''' tblRate fields go through UpdateRateField, and the construction-rate text boxes are not
    ''' written here. The Beep marks the end of this step.
    ''' </summary>
    Private Sub UpdateRecord()
        Dim strSQL As String = ""
        strSQL = "Update tblOpenPlotRate set OpenPlot_1To500SqftRate='" & Replace(txtOpenPlotRate1.Text, "'", "''") & "',OpenPlot_501To1000SqftRate='" & Replace(txtOpenPlotRate2.Text, "'", "''") & "',OpenPlot_1001To1500SqftRate='" & Replace(txtOpenPlotRate3.Text, "'", "''") & "',OpenPlot_Above1500Rate='" & Replace(txtOpenPlotRate4.Text, "'", "''") & "' where OpenPlot_ID=1"
        Call ModifyData(strSQL)

        strSQL = "Update tblElectricityAndHealthTax set EH_1TO300_Elect='" & Replace(txtElect1.Text, "'", "''") & "',EH_1TO300_Health='" & Replace(txtHealth1.Text, "'", "''") & "',EH_301TO700_Elect='" & Replace(txtElect2.Text, "'", "''") & "',EH_301TO700_Health='" & Replace(txtHealth2.Text, "'", "''") & "',EH_ABOVE700_Elect='" & Replace(txtElect3.Text, "'", "''") & "',EH_ABOVE700_Health='" & Replace(txtHealth3.Text, "'", "''") & "',EH_1TO300_Safai='" & Replace(txtSafai1.Text, "'", "''") & "',EH_301TO700_Safai='" & Replace(txtSafai2.Text, "'", "''") & "',EH_ABOVE700_Safai='" & Replace(txtSafai3.Text, "'", "''") & "',EH_1TO300_Latrin='" & Replace(txtLatrin1.Text, "'", "''") & "',EH_301TO700_Latrin='" & Replace(txtLatrin2.Text, "'", "''") & "',EH_ABOVE700_Latrin='" & Replace(txtLatrin3.Text, "'", "''") & "' where EH_ID=1"
        Call ModifyData(strSQL)

        ' All values are written as quoted text, whatever the column type, so any conversion is
        ' left to the database.
        strSQL = "Update tblWaterTax set Water_NormalTax='" & Replace(txtNormalWater.Text, "'", "''") & "',Water_SpecialTax='" & Replace(txtSpecialWater.Text, "'", "''") & "',Water_VyavsayikTax='" & Replace(txtVyavsayik.Text, "'", "''") & "',Water_KarasPatrNasleliImaratTax='" & Replace(txtKarasPAtr.Text, "'", "''") & "', Water_NormalTax1='" & Replace(TxtNormalWater1.Text, "'", "''") & "', Water_NormalTax2='" & Replace(TxtNormalWater2.Text, "'", "''") & "', Water_NormalTax3='" & Replace(TxtNormalWater3.Text, "'", "''") & "'where Water_ID=1"
        Call ModifyData(strSQL)

        Call UpdateRateField("Rate_JaminKaracheDar", txtJaminKaracheDar.Text)
        Call UpdateRateField("Rate_Penalty", txtPenoltiCharges.Text)
        Call UpdateRateField("Rate_NoticeFees", txtNoteceFees.Text)
        Call UpdateRateField("Rate_WarrantFees", txtWarantFees.Text)

        Beep()
    End Sub

    ''' <summary>
    ''' Only the value is passed as a parameter. FieldName is pasted into the SQL, so callers must
    ''' pass a real tblRate column name. ConnectToDatabase is called first so the shared cnn is
    ''' prepared before the command uses it.
    ''' </summary>
    Private Sub UpdateRateField(ByVal FieldName As String, ByVal FieldValue As String)
        Call ConnectToDatabase()
        Using cmdRate As New OleDbCommand("Update tblRate set " & FieldName & " =@RateValue where id=1", cnn)
            cmdRate.Parameters.Add(New OleDbParameter("@RateValue", FieldValue))
            cmdRate.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The Manora index is copied to its global before saving because UpdatetblConfig writes the
    ''' control but does not refresh that global. The three saves run one after another and are not
    ''' wrapped in a transaction.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Cursor = Cursors.WaitCursor

        DiwaArogyaOnManora = cmbManoreDiwa.SelectedIndex
        Call UpdateRecord()
        Call UpdateDetailsFromDG()
        Call UpdatetblConfig()

        MsgBox("दर चार्ट साठविण्यात आला आहे! धन्यवाद!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
        Cursor = Cursors.Arrow
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnUpdateGhasara_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateGhasara.Click

    End Sub


    ''' <summary>
    ''' The select order fixes the column indices 0 to 5. UpdateDetailsFromDG and dg1_CellEndEdit
    ''' read cells by these same indices, so reordering the query would shift the values they save.
    ''' </summary>
    Private Sub DisplayConstDeatilsInDG()
        Dim Query As String = ""
        Query = "select Rate_ID,Rate_PropertyDescription,Rate_ConstructionRate,Rate_Kimat,Rate_Type,Rate_GhasaraRateCol from tblConstructionRate order by Rate_ID asc"
        AttachDataGrid(dg1, Query, "tblConstructionRate")
        With dg1
            .Columns(0).HeaderText = "अ.क्र."
            .Columns(1).HeaderText = "मालमत्ता वर्णन"
            .Columns(2).HeaderText = "ग्रा.प.दर"
            .Columns(3).HeaderText = "बांधकामाचे दर"
            .Columns(4).HeaderText = "बांधकाम प्रकार"
            .Columns(5).HeaderText = "घसारा प्रकार"

            .Columns(0).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            ' The description column gets its own font because the stored descriptions are
            ' rendered with it, unlike the numeric columns.
            .Columns(1).DefaultCellStyle.Font = New Font("Kruti Dev 016", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            .Columns(2).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            .Columns(3).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            .Columns(4).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            .Columns(5).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).Width = 70 'ID
            .Columns(1).Width = 300 'Const Details
            .Columns(2).Width = 100 'Rate 
            .Columns(3).Width = 100 'Rate 
            .Columns(4).Width = 80 'Type 
            .Columns(5).Width = 80 'Ghasara Type
            .AllowUserToResizeRows = False
        End With
    End Sub


    ''' <summary>
    ''' Saves each grid row to tblConstructionRate. For each row it looks the Rate_ID up, then
    ''' inserts when nothing is found and updates otherwise. The description goes in as a parameter,
    ''' while rates and types are concatenated into the SQL.
    ''' </summary>
    Private Sub UpdateDetailsFromDG()
        Dim Query As String = ""
        Dim cmdReplace As OleDbCommand = Nothing
        Dim rowNumber As Integer = 0

        Dim ConstDetails As String = ""
        Dim rate1 As Double = 0
        Dim rate2 As Double = 0
        Dim t1 As Integer = 0
        Dim t2 As Integer = 0

        Dim Counter As Integer = 1
        For Each row As DataGridViewRow In dg1.Rows
            ' Counter starts at 1, so this exit skips the grid's final row; with 7 rows, only rows
            ' 1 to 6 are processed.
            If Counter > dg1.Rows.Count - 1 Then Exit For
            Dim flag As Boolean = False
            ' A row with no ID gets Rows.Count + 1. With 7 grid rows it is saved as Rate_ID 8.
            If IsDBNull(row.Cells(0).Value) OrElse row.Cells(0).Value = Nothing Then
                rowNumber = dg1.Rows.Count + 1
            Else
                rowNumber = row.Cells(0).Value
            End If

            ConstDetails = row.Cells(1).Value

            ' These implicit conversions assume the cells are numeric, which dg1_CellEndEdit
            ' enforces after each edit.
            rate1 = row.Cells(2).Value
            rate2 = row.Cells(3).Value
            t1 = row.Cells(4).Value
            t2 = row.Cells(5).Value

            Dim st2 As String = ""
            ' A row whose description equals this exact stored text also updates
            ' tblRate.Rate_Jamin, using that row's Rate_Kimat value. This happens even when the
            ' row's own save below is skipped.
            If ConstDetails = "[kkyh tkxk" Then
                st2 = "Update tblRate set Rate_Jamin=" & rate2 & " where id=1"
                Call ModifyData(st2)
            End If

            Dim lastid As String = ""
            lastid = CheckFieldData("tblConstructionRate", "Rate_ID", " where Rate_ID=" & rowNumber & "")
            If ConstDetails <> "" Then
                ' CheckFieldData yielding "" or "0" is treated as "no such row", which selects the
                ' insert path. The same rowNumber is used as the new key.
                If lastid = "" Or lastid = "0" Then
                    ' rate1 and rate2 are written as quoted text, while t1 and t2 go in unquoted
                    ' as numbers.
                    Query = "Insert into tblConstructionRate(Rate_ID,Rate_PropertyDescription,Rate_ConstructionRate,Rate_Kimat,Rate_Type,Rate_GhasaraRateCol)values(" & rowNumber & ",@tmpConstDetails,'" & rate1 & "','" & rate2 & "'," & t1 & "," & t2 & ")"
                Else
                    Query = "Update tblConstructionRate set Rate_PropertyDescription=@tmpConstDetails,Rate_ConstructionRate='" & rate1 & "',Rate_Kimat='" & rate2 & "',Rate_Type=" & t1 & ",Rate_GhasaraRateCol=" & t2 & " where Rate_ID=" & rowNumber & ""
                End If
                Call ConnectToDatabase()
                cmdReplace = New OleDbCommand(Query, cnn)
                cmdReplace.Parameters.Add(New OleDbParameter("@tmpConstDetails", ConstDetails))
                cmdReplace.ExecuteNonQuery()
            End If
            Counter += 1
        Next
    End Sub

    Private Sub dg1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellContentClick

    End Sub

    ''' <summary>
    ''' After any edit, a cell in columns 2 to 5 that IsNumeric rejects is reset to 0. This keeps
    ''' the Double and Integer conversions in UpdateDetailsFromDG from failing on bad input.
    ''' </summary>
    Private Sub dg1_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellEndEdit
        If Not IsNumeric(dg1.Rows(e.RowIndex).Cells(2).Value) Then
            dg1.Rows(e.RowIndex).Cells(2).Value = 0
        End If
        If Not IsNumeric(dg1.Rows(e.RowIndex).Cells(3).Value) Then
            dg1.Rows(e.RowIndex).Cells(3).Value = 0
        End If
        If Not IsNumeric(dg1.Rows(e.RowIndex).Cells(4).Value) Then
            dg1.Rows(e.RowIndex).Cells(4).Value = 0
        End If
        If Not IsNumeric(dg1.Rows(e.RowIndex).Cells(5).Value) Then
            dg1.Rows(e.RowIndex).Cells(5).Value = 0
        End If
    End Sub
    Private Sub dg1_ColumnAdded(sender As System.Object, e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles dg1.ColumnAdded

    End Sub
    Private Sub dg1_EditModeChanged(sender As Object, e As System.EventArgs) Handles dg1.EditModeChanged

    End Sub
    Private Sub dg1_Enter(sender As Object, e As System.EventArgs) Handles dg1.Enter

    End Sub

    ''' <summary>
    ''' Creates the key Arch under the current user's hive and stores the string "TRUE" in
    ''' MyTestKeyValue. Nothing else in this form reads it.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        My.Computer.Registry.CurrentUser.CreateSubKey("Arch")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Arch", "MyTestKeyValue", "TRUE")
    End Sub

    ''' <summary>
    ''' Writes all settings controls into the single tblConfig row, then mirrors them into globals
    ''' and saves the year to tblSetting.
    ''' </summary>
    Private Sub UpdatetblConfig()
        ' The start number is placed unquoted in the SQL. An empty or non-numeric entry is
        ' replaced with 0 so the statement still has a value after the equals sign.
        If Not IsNumeric(txtStartNumber.Text) Or txtStartNumber.Text = "" Then txtStartNumber.Text = 0
        ' Boolean Checked values concatenate as True or False. CheckState concatenates as its
        ' number: 1 when checked, 0 when unchecked, 2 when indeterminate. Combo indices are stored
        ' as quoted text. Setting_FormulaNumber takes the global FormulaNumber, not the formula
        ' check boxes.
        Dim tstr As String = "update tblConfig set setting_Tip=" & cbTip.Checked & ",setting_Date=" & cbDT.Checked & ",setting_GPStamp=" & cbStamp.Checked & ", Setting_SachivSarpanch=" & cbSachivSarpanch.Checked & ",setting_GhardiwaIndex='" & cmbDiwaArogyaTax.SelectedIndex & "', Setting_GharDiwaOnKhaliJagaIndex='" & cmbKhaliJagaDiwa.SelectedIndex & "',Setting_GharDiwaOnManoraIndex='" & cmbManoreDiwa.SelectedIndex & "',Setting_Namuna8Tip='" & Replace(txtTip.Text, "'", "''") & "',Setting_ChatursimaShow=" & cbChatursima.CheckState & ", Setting_LangSupport='" & cmbLangSupport.SelectedIndex & "',Setting_StartingNumber=" & txtStartNumber.Text & ", Setting_Namuna9kDate=" & cbNamuna9KDate.Checked & ",Setting_MagniNoticeDAte=" & cbMagniNoticeDate.Checked & ",Setting_AutoCalcTotal=" & cbAutoCalculateTotalJaga.Checked & ",Setting_MalmattaVarnanTIP=" & cbMalmattaTip.Checked & ", Setting_FormulaNumber=" & FormulaNumber & ",Setting_RoundNumber=" & cbRoundUpN8.Checked & ", Setting_LangSupportMalmattaVarnan='" & cmbMalmattaVarnanBhasha.SelectedIndex & "' where Setting_ID=1"
        Call ModifyData(tstr)
        ISTip = cbTip.Checked
        isDT = cbDT.Checked
        isStamp = cbStamp.Checked
        isGPName = cbSachivSarpanch.Checked
        ISChatursima = cbChatursima.Checked
        GharDiwaIndex = cmbDiwaArogyaTax.SelectedIndex
        DiwaArogyaOnKhaliJaga = cmbKhaliJagaDiwa.SelectedIndex
        LanguageSupport = cmbLangSupport.SelectedIndex
        LanguageSupportMalmattaVarnan = cmbMalmattaVarnanBhasha.SelectedIndex
        isMalmattaVarnanTIP = cbMalmattaTip.Checked
        is9KDate = cbNamuna9KDate.Checked
        isMagniNoticeDate = cbMagniNoticeDate.Checked
        isAutoCalcTotalJaga = cbAutoCalculateTotalJaga.Checked
        ' SetFontName runs after LanguageSupport and LanguageSupportMalmattaVarnan have been
        ' refreshed. If it reads them, it sees the newly saved choice.
        Call SetFontName()
        Namuna8Tip = txtTip.Text
        Dim SettingQuery As String = "Update tblSetting set setting_FerkarAkarniYR='" & Replace(txtFerkarAkarniYear.Text, "'", "''") & "' where ID=1"
        Call ModifyData(SettingQuery)
    End Sub

    Private Sub cmbKhaliJagaDiwa_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbKhaliJagaDiwa.SelectedIndexChanged

    End Sub

    Private Sub cmbManoreDiwa_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbManoreDiwa.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' ValidateAllControls runs before the save, and the save itself reuses Button1_Click's full
    ''' sequence, so both save buttons behave the same.
    ''' </summary>
    Private Sub btnSaveImg_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveImg.Click
        Call ValidateAllControls()
        Call Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Reuses Button2's handler, which closes the form without saving.
    ''' </summary>
    Private Sub btnExitImg_Click(sender As System.Object, e As System.EventArgs) Handles btnExitImg.Click
        Call Button2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' No action on change; the box is read only when UpdatetblConfig saves.
    ''' </summary>
    Private Sub cbNamuna9KDate_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbNamuna9KDate.CheckedChanged

    End Sub

    Private Sub txtElect1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtElect1.TextChanged

    End Sub
End Class
