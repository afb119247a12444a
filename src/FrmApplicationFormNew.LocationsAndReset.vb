' Keeps the district, taluka, gram and village combos in a cascade. Choosing one level stores its
' text in shared fields such as VarDist and VarTaluka and reloads the next level's list. The
' SearchAndAdd routines insert a typed name that is missing from its master table and append it to
' the combo. Serial and property numbers come from CheckTotalRecordsWithVar over existing
' applications for the chosen location. A serial lookup loads a stored application and then either
' rebuilds the tables or clears the form; two reset routines plus Button1_Click prepare the form
' for a new entry, and the print handler hands frmReport its query through lblSql and ReportMode.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports ClosedXML.Excel

Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    Private Sub cmbTaluka_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VarTaluka = cmbTaluka.Text
        VarDist = cmbDistrict.Text
        AddGramToComboBox("Select * from tblGram where (Gram_Taluka=@VarTaluka And Gram_District=@varDist)", cmbGram, "Gram_Name")
    End Sub

    ''' <summary>
    ''' When the district box loses focus, a typed district name that is not yet in
    ''' tblDistrictMaster is added to both the table and the combo list.
    ''' </summary>
    Private Sub cmbDistrict_LostFocus(sender As Object, e As EventArgs)
        SearchAndAddDistrict()
    End Sub

    ''' <summary>
    ''' Blank or whitespace-only text exits before any database work. An empty string from the
    ''' exact-name lookup is taken to mean the district is absent, and only then is a row inserted.
    ''' </summary>
    Private Sub SearchAndAddDistrict()
        If cmbDistrict.Text.Trim = "" Then Exit Sub
        Dim strField As String = ""
        strField = CheckFieldDataWithVar("tblDistrictMaster", "District_Name", " where District_Name=@tmpVar1", cmbDistrict.Text, Nothing)
        If strField = "" Then
            ' The new District_ID is whatever CheckTotalRecords returns for the whole table,
            ' computed before the connection below is opened.
            Dim srno As Integer = CheckTotalRecords("Select * from tbldistrictMaster", "tbldistrictMaster")
            Dim DistName As String = cmbDistrict.Text
            Dim addInDistrict As String = "Insert into tblDistrictMaster(District_ID,District_Name)values(@srno,@DistName)"
            ConnectToDatabase()
            Dim cmd As OleDbCommand = New OleDbCommand(addInDistrict, cnn)
            ' OleDb binds parameters by position, not by name, so the Add order must follow the
            ' placeholder order in the INSERT text: ID first, then name.
            With cmd.Parameters
                .Add(New OleDbParameter("@Srno", srno))
                .Add(New OleDbParameter("@DistName", DistName))
            End With
            cmd.ExecuteNonQuery()
            ' Appending to Items keeps the combo in step with the table without reloading it from
            ' the database.
            cmbDistrict.Items.Add(cmbDistrict.Text)
        End If
        ' DisconnectDatabase runs on both paths, including when the name already existed and this
        ' method opened no connection.
        DisconnectDatabase()
    End Sub

    ''' <summary>
    ''' Follows the same pattern as SearchAndAddDistrict, but the existence check is on Taluka_Name
    ''' alone, and the new row also records the district currently shown in cmbDistrict as its
    ''' parent.
    ''' </summary>
    Private Sub SearchAndAddTaluka()
        If cmbTaluka.Text.Trim = "" Then Exit Sub
        Dim strField As String = ""
        strField = CheckFieldDataWithVar("tblTalukaMaster", "Taluka_Name", " where Taluka_Name=@tmpVar1", cmbTaluka.Text, Nothing)
        If strField = "" Then
            Dim srno As Integer = CheckTotalRecords("Select * from tblTalukaMaster", "tblTalukaMaster")
            Dim TaukaName As String = cmbTaluka.Text
            Dim DistName As String = cmbDistrict.Text
            Dim addInTalukaMaster As String = "Insert into tblTalukaMaster(Taluka_ID,Taluka_Name,Taluka_District)values(@srno,@TalukaName,@DistName)"
            ConnectToDatabase()
            Dim cmd As OleDbCommand = New OleDbCommand(addInTalukaMaster, cnn)
            ' Positional binding in column order: ID, taluka name, district name.
            With cmd.Parameters
                .Add(New OleDbParameter("@Srno", srno))
                .Add(New OleDbParameter("@TaukaName", TaukaName))
                .Add(New OleDbParameter("@DistName", DistName))
            End With
            cmd.ExecuteNonQuery()
            cmbTaluka.Items.Add(cmbTaluka.Text)
        End If
        DisconnectDatabase()
    End Sub

    ''' <summary>
    ''' Adds a typed gram that is not yet in tblGram and stores the current taluka and district
    ''' texts with it. The lookup matches on Gram_Name only, so the same name under a different
    ''' taluka counts as already present.
    ''' </summary>
    Private Sub SearchAndAddGram()
        If cmbGram.Text.Trim = "" Then Exit Sub
        Dim strField As String = ""
        strField = CheckFieldDataWithVar("tblGram", "Gram_Name", " where Gram_Name=@tmpVar1", cmbGram.Text, Nothing)
        If strField = "" Then
            Dim srno As Integer = CheckTotalRecords("Select * from tblGram", "tblGram")
            Dim TaukaName As String = cmbTaluka.Text
            Dim GramName As String = cmbGram.Text
            Dim DistName As String = cmbDistrict.Text
            Dim addInGramMaster As String = "Insert into tblGram(Gram_ID,Gram_Name,Gram_Taluka,Gram_District)values(@srno,@GramName,@TalukaName,@DistName)"
            ConnectToDatabase()
            Dim cmd As OleDbCommand = New OleDbCommand(addInGramMaster, cnn)
            ' Bound by position as ID, gram, taluka, district to match the column list; swapping
            ' two Add calls would store values in the wrong columns without raising an error.
            With cmd.Parameters
                .Add(New OleDbParameter("@Srno", srno))
                .Add(New OleDbParameter("@GramName", GramName))
                .Add(New OleDbParameter("@TaukaName", TaukaName))
                .Add(New OleDbParameter("@DistName", DistName))
            End With
            cmd.ExecuteNonQuery()
            cmbGram.Items.Add(cmbGram.Text)
        End If
        DisconnectDatabase()
    End Sub
    ''' <summary>
    ''' Adds a typed village to tblVillageMaster, taking its gram, taluka and district from the
    ''' other three combos at call time, so those combos must already hold the intended parents.
    ''' </summary>
    Private Sub SearchAndAddVillage()
        If cmbVillage.Text.Trim = "" Then Exit Sub
        Dim strField As String = ""
        strField = CheckFieldDataWithVar("tblVillageMaster", "Village_Name", " where Village_Name=@tmpVar1", cmbVillage.Text, Nothing)
        If strField = "" Then
            Dim srno As Integer = CheckTotalRecords("Select * from tblVillageMaster", "tblVillageMaster")
            Dim TaukaName As String = cmbTaluka.Text
            Dim GramName As String = cmbGram.Text
            Dim DistName As String = cmbDistrict.Text
            Dim VillageName As String = cmbVillage.Text
            Dim addInVillageMaster As String = "Insert into tblVillageMaster(Village_ID,Village_Name,Village_Gram,Village_Taluka,Village_District)values(@srno,@VillageName,@GramName,@TalukaName,@DistNAme)"
            ConnectToDatabase()
            Dim cmd As OleDbCommand = New OleDbCommand(addInVillageMaster, cnn)
            ' Five positional parameters in column order: ID, village, gram, taluka, district.
            With cmd.Parameters
                .Add(New OleDbParameter("@Srno", srno))
                .Add(New OleDbParameter("@VillageName", VillageName))
                .Add(New OleDbParameter("@GramName", GramName))
                .Add(New OleDbParameter("@TaukaName", TaukaName))
                .Add(New OleDbParameter("@DistName", DistName))
            End With
            cmd.ExecuteNonQuery()
            cmbVillage.Items.Add(cmbVillage.Text)
        End If
        DisconnectDatabase()
    End Sub

    Private Sub cmbDistrict_SelectedIndexChanged(sender As Object, e As EventArgs)
        VarDist = cmbDistrict.Text
        AddItemsToComboBox("Select * from tblTalukaMaster where Taluka_District=@VarDist", cmbTaluka, "Taluka_Name")
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub cmbGram_LostFocus(sender As Object, e As EventArgs)
        SearchAndAddGram()
    End Sub

    ''' <summary>
    ''' Choosing a gram refreshes the village list for it, ordered by Village_ID, and recalculates
    ''' the serial number from existing applications for the same gram and taluka.
    ''' </summary>
    Private Sub cmbGram_SelectedIndexChanged(sender As Object, e As EventArgs)
        varGram = cmbGram.Text
        VarTaluka = cmbTaluka.Text
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram Order by Village_ID asc", cmbVillage, "Village_Name", True)
        ' A count is requested only when both taluka and gram have text; otherwise numbering
        ' restarts at 1.
        If cmbTaluka.Text <> "" And cmbGram.Text <> "" Then
            txtSrNo.Text = CheckTotalRecordsWithVar("Select * from tblApplicationNew where App_Gram=@tmpVar1 And App_Taluka=@tmpVar2", "tblApplication", cmbGram.Text, cmbTaluka.Text)
            txtPropNo.Text = txtSrNo.Text
        Else
            txtSrNo.Text = "1"
        End If
        ' Runs on both branches, so txtPropNo always mirrors txtSrNo when this handler finishes.
        txtPropNo.Text = txtSrNo.Text
    End Sub

    ''' <summary>
    ''' Opens the search panel and gives it focus; btnOk_Click and btnCancle_Click both only hide it
    ''' again.
    ''' </summary>
    Private Sub btnSearchWindow_Click(sender As Object, e As EventArgs)
        pnlSearch.Show()
        pnlSearch.Focus()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs)
        pnlSearch.Hide()
    End Sub

    Private Sub btnCancle_Click(sender As Object, e As EventArgs)
        pnlSearch.Hide()
    End Sub

#Region "Report"

    ''' <summary>
    ''' Prepares frmReport as a borderless MDI child that fills the parent, then passes it the query
    ''' through lblSql, the mode through ReportMode and the owner name through tmpPrintName before
    ''' showing it.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ' VarVillage is set before the SQL is built because the village condition is left as the
        ' @VarVillage placeholder instead of being written into the text.
        VarVillage = cmbVillage.Text
        ' The serial goes through Val and invariant-culture formatting so it is always a plain
        ' number: "12abc" becomes 12 and an empty box becomes 0. Single quotes in the property
        ' number are doubled, so a value like 5'A stays one string literal.
        lblSql.Text = "Select * from tblApplicationNEw where App_SrNo=" + Val(txtSrNo.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) + " and App_PropertyNo='" + txtPropNo.Text.Replace("'", "''") + "' and App_Village=@VarVillage"
        ReportMode = "Summery New Parola"
        tmpPrintName = txtNAme.Text
        frmReport.Show()
    End Sub

#End Region

    Private Sub txtSrNo_Invalidated(sender As Object, e As InvalidateEventArgs)

    End Sub

    ''' <summary>
    ''' Pressing Enter (character 13) in the serial-number box runs the lookup for that serial in
    ''' the current village and gram.
    ''' </summary>
    Private Sub txtSrNo_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = ChrW(13) Then
            SearchRecordFromSR(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Full reset before a new entry. It empties owner, construction and tax fields, sets the
    ''' calculated labels to "0" or "-", reloads districts, and proposes the next serial number for
    ''' the village in cmbVillage.
    ''' </summary>
    Private Sub clearallcontrolsWithCMB()

        ' Index 0 requires cmbGharkul to hold at least one item, or the assignment throws
        ' ArgumentOutOfRangeException.
        cmbGharkul.SelectedIndex = 0
        cmbMalakID.Text = ""
        cmbDharakNo.Text = ""
        txtAdharNumber.Text = ""
        txtNAme.Text = ""
        txtMalakID.Text = ""
        txtMobileNumber.Text = ""
        txtPropNo.Text = ""
        txtWifeName.Text = ""
        txtRoadName.Text = ""
        txtBhogwatdar.Text = ""
        txtConstructionYear.Text = ""
        txtConstructionTotalYear.Text = ""
        txtConstructionYear1.Text = ""
        txtConstructionTotalYear1.Text = ""
        txtConstructionArea1.Text = ""
        txtConstructionArea2.Text = ""
        txtConstructionTypeCatagery.Text = ""
        lstConYear.Items.Clear()
        txtConYear.Text = ""
        lstConstTotalYear.Items.Clear()
        lstkarachedar1.Items.Clear()
        lstRAte.Items.Clear()
        lstGhasaraRate.Items.Clear()
        lstMajlaType.Items.Clear()
        lstConstID.Items.Clear()
        lsttmpConstType.Items.Clear()
        tmpConstTypeMixed.Items.Clear()
        lstMajlaIndex.Items.Clear()
        lstBhMulya.Items.Clear()
        lstBhMulyaAfterGhasara.Items.Clear()
        cmbConstructionType.SelectedIndex = -1
        txtConYear.SelectedIndex = -1
        cmbMajla.SelectedIndex = -1
        cmbBharank.SelectedIndex = -1
        lstMajla.Items.Clear()

        pbImage.Image = Nothing
        pbQRCode.Image = Nothing
        lblFileName.Text = ""
        lblQRCodePath.Text = ""
        lblsrno.Text = ""
        lblRoadName.Text = ""
        lblCitySurvey.Text = ""
        lblMalmattaVarnan.Text = ""
        lblPropertyNo.Text = ""
        lblOwnerName.Text = ""
        lblBhogwatdarName.Text = ""
        lblMalmattaVarnan.Text = ""
        lblConstructionYear.Text = ""
        lblAreaSqFT.Text = ""
        ' Total labels are reset to "0" while most per-unit labels are cleared to empty text.
        lblAreaSqMeterTotal.Text = "0"
        lblJaminSqFT.Text = ""
        lblJaminSqMeter.Text = ""
        lblJaminTotal.Text = "0"
        lblBuildingRateSqFT.Text = ""
        lblBuildingRateSqMeter.Text = ""
        lblImaratTotal.Text = "0"
        lblConstructionRateSqFT.Text = ""
        lblConstructionRateSqMeter.Text = ""
        lblConstructionTotal.Text = "0"
        lblGhasaraRate.Text = ""
        lblBuildingBharank.Text = ""
        lblBhandwaliMulya.Text = ""
        lblBhandwaliMulyTotal.Text = "0"
        lblKarachaDar.Text = ""
        lblGharpatti.Text = ""
        lblGhgarpattiTotal.Text = "0"
        lblDiwabatti.Text = ""
        lblDiwabattiTotal.Text = "0"
        lblArogyakar.Text = ""
        lblArogyakarTotal.Text = "0"
        lblPaniPatti.Text = ""
        lblPanipattiTotal.Text = "0"
        lblPaniPattiSpecial.Text = ""
        lblPanipattiTotalSpecial.Text = "0"
        lblTotal.Text = ""
        lblTotalTotal.Text = "0"
        'clear controls
        txtConstructionTotalYear.Text = ""
        txtConstructionYear.Text = ""
        txtConstructionArea1.Text = "0"
        txtConstructionArea2.Text = "0"
        txtRoadName.Text = ""
        txtCTsurveyNo.Text = ""
        lstConstructionTypeCatagery.Items.Clear()
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        lstConstructionType1.Items.Clear()
        ' The integer 0 is converted implicitly to the text "0".
        txtFirstFloorSide1.Text = 0
        txtFirstFloorSide2.Text = 0

        txtSecondFloorSide1.Text = 0
        txtSecondFloorSide2.Text = 0
        ' Index 1 needs at least two items in cmbWaterConnection, and likewise in cmbLatrin below;
        ' setting -1 on cmbWaterConnection1 only clears its selection and has no such requirement.
        cmbWaterConnection.SelectedIndex = 1
        cmbWaterConnection1.SelectedIndex = -1

        cmbLatrin.SelectedIndex = 1

        cmbConstructionType.Text = ""
        txtConstructionTypeSide1.Text = ""
        txtConstructionTypeSide2.Text = ""
        ' txtPropNo is set from txtSrNo here and again at the end after txtSrNo is recalculated;
        ' only the final assignment carries the new serial.
        txtPropNo.Text = txtSrNo.Text

        lblPlotSide1.Text = "-"
        lblPlotSide2.Text = "-"
        lblPlotSide3.Text = "-"
        lblPlotSide4.Text = "-"
        lblConstructionType1.Text = "-"
        lblConstructionType2.Text = "-"
        lblConstructionType3.Text = "-"
        lblFirstFloor.Text = "-"
        lblSecondFloor.Text = "-"
        lblOption.Text = "-"
        lblTotalPlotAreaSideA1.Text = "0"
        lblTotalPlotAreaSideA2.Text = "0"
        lblTotalPlotAreaSideA3.Text = "0"
        lblTotalPlotAreaSideb1.Text = "0"
        lblTotalPlotAreaSideb2.Text = "0"
        lblTotalPlotAreaSideb3.Text = "0"
        lblConstructionAreaSideA1.Text = "0"
        lblConstructionAreaSideA2.Text = "0"
        lblConstructionAreaSideA3.Text = "0"
        lblConstructionAreaSideA4.Text = "0"
        lblConstructionAreaSideA5.Text = "0"
        lblConstructionAreaSideB1.Text = "0"
        lblConstructionAreaSideB2.Text = "0"
        lblConstructionAreaSideB3.Text = "0"
        lblConstructionAreaSideB4.Text = "0"
        lblConstructionAreaSideB5.Text = "0"
        lblConstructionAreaGross.Text = "0"
        lblConstructionAreaSQFTRate1.Text = "0"
        lblConstructionAreaSQFTRate2.Text = "0"
        lblConstructionAreaSQFTRate3.Text = "0"
        lblConstructionAreaSQFTRate4.Text = "0"

        lblConstructionAreaSQFTRate5.Text = "0"
        lblEmptyPlotAreaSQFT1.Text = "0"
        lblEmptyPlotAreaSQFT2.Text = "0"
        lblEmptyPlotAreaSQFT3.Text = "0"
        lblEmptyPlotSQFTRate1.Text = "0"
        lblEmptyPlotSQFTRate2.Text = "0"
        lblEmptyPlotSQFTRate3.Text = "0"

        lblHomeTax1.Text = "0"
        lblHomeTax2.Text = "0"
        lblHomeTax3.Text = "0"
        lblHomeTax4.Text = "0"
        lblHomeTax5.Text = "0"
        lblGruhAndBhumiTaxGross.Text = "0"
        lblBhumiTax1.Text = "0"
        lblBhumiTax2.Text = "0"
        lblBhumiTax3.Text = "0"
        lblBhumiTax4.Text = "0"
        lblBhumiTax5.Text = "0"
        lblElectricTax1.Text = "0"
        lblElectricTax2.Text = "0"
        lblElectricTax3.Text = "0"
        lblHealthTax1.Text = "0"
        lblHealthTax2.Text = "0"
        lblHealthTax3.Text = "0"
        lblElectricityTaxGross.Text = "0"
        lblHealthTaxGross.Text = "0"
        lblNormalWaterTax1.Text = "0"
        lblNormalWaterTax2.Text = "0"
        lblNormalWaterTax3.Text = "0"
        lblWaterTaxGross.Text = "0"
        lblSpecialWaterTax1.Text = "0"
        lblSpecialWaterTax2.Text = "0"
        lblSpecialWaterTax3.Text = "0"

        lblTotalTax1.Text = "0"
        lblTotalTax2.Text = "0"
        lblTotalTax3.Text = "0"
        lblTotalTaxGross.Text = "0"
        lblTotalPlotAreaGross.Text = "0"
        txtMalmattaVarnanTip.Text = ""
        AddItemsToComboBox("Select * from tblDistrictMaster", cmbDistrict, "District_Name")
        ' The serial is the CheckTotalRecordsWithVar result for the current village plus
        ' tmpStartingNumber; for example, a result of 4 with tmpStartingNumber 1 gives 5. Int()
        ' converts the text implicitly, so a non-numeric result raises an InvalidCastException.
        txtSrNo.Text = CheckTotalRecordsWithVar("Select * from tblApplicationNew where App_Village=@tmpVar1", "tblApplicationNew", cmbVillage.Text.ToString, Nothing)
        txtSrNo.Text = Int(txtSrNo.Text) + tmpStartingNumber
        txtPropNo.Text = txtSrNo.Text
    End Sub

    ''' <summary>
    ''' Loads an application by serial number, village and gram, skipping rows whose App_IsDeleted
    ''' flag is set. On a match it fills the form and calls btnBuildTable_Click to rebuild the
    ''' tables; otherwise it calls clearAllControls.
    ''' </summary>
    Private Sub SearchRecordFromSR(sender As Object, e As EventArgs)
        Dim isRecordFound As Boolean = False
        ' The three construction lists are emptied first because the rows read below only append
        ' to them.
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        Dim Condition As String = ""
        Dim cmd1 As OleDbCommand = Nothing
        Dim rdr As OleDbDataReader = Nothing
        Condition = "Select * from tblApplication where App_SrNo=@SrNo and App_Village=@Village and App_Gram=@Gram and App_IsDeleted=No"

        ConnectToDatabase()
        cmd1 = New OleDbCommand(Condition, cnn)
        ' Positional parameters in the same order as the WHERE placeholders: serial, village,
        ' gram. Val turns a non-numeric serial into 0.
        With cmd1.Parameters
            .Add(New OleDbParameter("@SrNo", Val(txtSrNo.Text)))
            .Add(New OleDbParameter("@Village", cmbVillage.Text))
            .Add(New OleDbParameter("@Gram", cmbGram.Text))
        End With
        rdr = cmd1.ExecuteReader
        ' If several rows match, each one overwrites the text boxes, so the last row wins there,
        ' while the construction lists collect entries from every row.
        While rdr.Read
            isRecordFound = True
            txtNAme.Text = rdr.Item("App_Name")

            txtPropNo.Text = rdr.Item("App_PropertyNo")
            txtRoadName.Text = rdr.Item("App_WifeName")
            txtBhogwatdar.Text = rdr.Item("App_Bhogwatdar")

            txtConstructionYear.Text = rdr.Item("App_PloatSide1")
            txtConstructionTotalYear.Text = rdr.Item("App_PloatSide2")
            txtConstructionArea1.Text = rdr.Item("App_PloatSide3")
            txtConstructionArea2.Text = rdr.Item("App_PloatSide4")
            txtSun1.Text = rdr.Item("App_Sun1")
            txtSun2.Text = rdr.Item("App_Sun2")
            ' Each of up to three construction slots adds its type and both side values together,
            ' which keeps the three lists index-aligned; a slot with an empty type is skipped
            ' entirely.
            If Not rdr.Item("App_ConstructionType1") = "" Then
                lstConstructionType1.Items.Add(rdr.Item("App_ConstructionType1"))
                lstConstructionTypeSide1.Items.Add(rdr.Item("App_ConstructionTypeSide1_1"))
                lstConstructionTypeSide2.Items.Add(rdr.Item("App_ConstructionTypeSide2_1"))
            End If

            If Not rdr.Item("App_ConstructionType2") = "" Then
                lstConstructionType1.Items.Add(rdr.Item("App_ConstructionType2"))
                lstConstructionTypeSide1.Items.Add(rdr.Item("App_ConstructionTypeSide1_2"))
                lstConstructionTypeSide2.Items.Add(rdr.Item("App_ConstructionTypeSide2_2"))
            End If
            If Not rdr.Item("App_ConstructionType3") = "" Then
                lstConstructionType1.Items.Add(rdr.Item("App_ConstructionType3"))
                lstConstructionTypeSide1.Items.Add(rdr.Item("App_ConstructionTypeSide1_3"))
                lstConstructionTypeSide2.Items.Add(rdr.Item("App_ConstructionTypeSide2_3"))
            End If
            txtFirstFloorSide1.Text = rdr.Item("App_txtFirstFloorSide1")
            txtFirstFloorSide2.Text = rdr.Item("App_txtFirstFloorSide2")

            txtSecondFloorSide1.Text = rdr.Item("App_txtSecondFloorSide1")
            txtSecondFloorSide2.Text = rdr.Item("App_txtSecondFloorSide2")

            cmbWaterConnection.Text = rdr.Item("App_WaterConnection")
            cmbLatrin.Text = rdr.Item("App_Latrin")

        End While
        DisconnectDatabase()
        ' Rebuilding or clearing starts only after DisconnectDatabase, so the reader and
        ' connection are finished before other work begins.
        If (isRecordFound = True) Then
            btnBuildTable_Click(sender, e)
        Else
            clearAllControls()
        End If
    End Sub
    ''' <summary>
    ''' Lighter reset used when a serial lookup finds nothing. It clears entry fields and
    ''' calculation labels, but it also empties all four location combos and reloads only districts,
    ''' so taluka, gram and village must be chosen again through the cascade.
    ''' </summary>
    Private Sub clearAllControls()

        txtNAme.Text = ""

        txtPropNo.Text = ""
        txtRoadName.Text = ""
        txtBhogwatdar.Text = ""

        txtConstructionYear.Text = ""
        txtConstructionTotalYear.Text = ""
        txtConstructionArea1.Text = ""
        txtConstructionArea2.Text = ""

        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()

        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        lstConstructionType1.Items.Clear()
        txtFirstFloorSide1.Text = 0
        txtFirstFloorSide2.Text = 0

        txtSecondFloorSide1.Text = 0
        txtSecondFloorSide2.Text = 0

        ' Index 1 needs at least two items in cmbWaterConnection and in cmbLatrin below.
        cmbWaterConnection.SelectedIndex = 1

        cmbLatrin.SelectedIndex = 1

        cmbConstructionType.Text = ""
        txtConstructionTypeSide1.Text = ""
        txtConstructionTypeSide2.Text = ""
        cmbConstructionType.Refresh()

        'clear controls
        cmbDistrict.Items.Clear()
        cmbTaluka.Items.Clear()
        cmbGram.Items.Clear()
        cmbVillage.Items.Clear()

        lblPlotSide1.Text = "-"
        lblPlotSide2.Text = "-"
        lblPlotSide3.Text = "-"
        lblPlotSide4.Text = "-"
        lblConstructionType1.Text = "-"
        lblConstructionType2.Text = "-"
        lblConstructionType3.Text = "-"
        lblFirstFloor.Text = "-"
        lblSecondFloor.Text = "-"
        lblOption.Text = "-"
        lblTotalPlotAreaSideA1.Text = "0"
        lblTotalPlotAreaSideA2.Text = "0"
        lblTotalPlotAreaSideA3.Text = "0"
        lblTotalPlotAreaSideb1.Text = "0"
        lblTotalPlotAreaSideb2.Text = "0"
        lblTotalPlotAreaSideb3.Text = "0"
        lblConstructionAreaSideA1.Text = "0"
        lblConstructionAreaSideA2.Text = "0"
        lblConstructionAreaSideA3.Text = "0"
        lblConstructionAreaSideA4.Text = "0"
        lblConstructionAreaSideA5.Text = "0"
        lblConstructionAreaSideB1.Text = "0"
        lblConstructionAreaSideB2.Text = "0"
        lblConstructionAreaSideB3.Text = "0"
        lblConstructionAreaSideB4.Text = "0"
        lblConstructionAreaSideB5.Text = "0"
        lblConstructionAreaGross.Text = "0"
        lblConstructionAreaSQFTRate1.Text = "0"
        lblConstructionAreaSQFTRate2.Text = "0"
        lblConstructionAreaSQFTRate3.Text = "0"
        lblConstructionAreaSQFTRate4.Text = "0"

        lblConstructionAreaSQFTRate5.Text = "0"
        lblEmptyPlotAreaSQFT1.Text = "0"
        lblEmptyPlotAreaSQFT2.Text = "0"
        lblEmptyPlotAreaSQFT3.Text = "0"
        lblEmptyPlotSQFTRate1.Text = "0"
        lblEmptyPlotSQFTRate2.Text = "0"
        lblEmptyPlotSQFTRate3.Text = "0"

        lblHomeTax1.Text = "0"
        lblHomeTax2.Text = "0"
        lblHomeTax3.Text = "0"
        lblHomeTax4.Text = "0"
        lblHomeTax5.Text = "0"
        lblGruhAndBhumiTaxGross.Text = "0"
        lblBhumiTax1.Text = "0"
        lblBhumiTax2.Text = "0"
        lblBhumiTax3.Text = "0"
        lblBhumiTax4.Text = "0"
        lblBhumiTax5.Text = "0"
        lblElectricTax1.Text = "0"
        lblElectricTax2.Text = "0"
        lblElectricTax3.Text = "0"
        lblHealthTax1.Text = "0"
        lblHealthTax2.Text = "0"
        lblHealthTax3.Text = "0"
        lblElectricityTaxGross.Text = "0"
        lblHealthTaxGross.Text = "0"
        lblNormalWaterTax1.Text = "0"
        lblNormalWaterTax2.Text = "0"
        lblNormalWaterTax3.Text = "0"
        lblWaterTaxGross.Text = "0"
        lblSpecialWaterTax1.Text = "0"
        lblSpecialWaterTax2.Text = "0"
        lblSpecialWaterTax3.Text = "0"

        lblTotalTax1.Text = "0"
        lblTotalTax2.Text = "0"
        lblTotalTax3.Text = "0"
        lblTotalTaxGross.Text = "0"
        lblTotalPlotAreaGross.Text = "0"
        txtChatrusima1.Text = ""
        txtChatrusima2.Text = ""
        txtChatrusima3.Text = ""
        txtChatrusima4.Text = ""

        AddItemsToComboBox("Select * from tblDistrictMaster", cmbDistrict, "District_Name")
    End Sub
    ''' <summary>
    ''' Starts a fresh entry. It runs clearallcontrolsWithCMB, re-applies defaults, enables btnSave,
    ''' btnSaveImg and btnAddItems, and disables btnUpdateImg.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        lstCode.SelectedIndex = -1
        cmbsr.SelectedIndex = -1
        cmbList.SelectedIndex = -1
        txtAdharNumber.Text = ""

        txtConstArea_1.Text = "0"
        txtConstructionArea_2.Text = "0"

        ' Must run before the settings below, because it sets cmbMajla and cmbBharank to -1, which
        ' later lines overwrite with index 0.
        clearallcontrolsWithCMB()
        btnUpdateImg.Enabled = False
        btnSaveImg.Enabled = True
        txtShera.Text = ""
        ClearAllCombosAndLists()
        lstTmpBharank.Items.Clear()
        ComboBox1.SelectedIndex = 0
        btnAddItems.Enabled = True
        tmpKhaliJaminAmt = 0
        txtPendingTax.Text = 0
        cmbMajla.SelectedIndex = 0
        cmbBharank.SelectedIndex = 0
        lstKaracheDar.Items.Clear()
        lstBhandwaliMulya.Items.Clear()
        lstFillGhasaraRate.Items.Clear()
        cmbConstructionType.SelectedIndex = -1
        btnSave.Enabled = True
        ' Fixed default holder text written for every new entry.
        txtBhogwatdar.Text = "स्वतः"
        ' The vacant-land rate default is read from column Rate_Jamin of the tblRate row with id
        ' 1.
        txtKhaliJagaDar.Text = CheckFieldData("tblRate", "Rate_Jamin", " where id=1")
        txtChatrusima1.Text = ""
        txtChatrusima2.Text = ""
        txtChatrusima3.Text = ""
        txtChatrusima4.Text = ""
        txtShera.Text = ""
        txtNAme.Focus()
        cbSafaiKar.Checked = False
        cbToiletKar.Checked = False
        cbDiwakar.Checked = False
        txtTotalArea.Text = 0
        ' Restores txtPropNo to DefFont at 12 points.
        txtPropNo.Font = New System.Drawing.Font(DefFont, 12)
        PbAutoCad.Image = Nothing
        lblFileNameCad.Text = ""
        AddKhaliJagaToComboBox()

    End Sub

End Class
