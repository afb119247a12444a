' Looks up, lists and soft-deletes property applications in tblApplication, and loads a chosen row
' into the form's detail controls. btnSearch_Click_1 fills two parallel combo boxes for a gram and
' village: names go in cmbList and serial numbers in cmbsr. Picking a name selects the serial at
' the same index and runs SearchRecordFromSR1, which reads the row matching serial, name, village
' and gram. Both search routines keep three construction list boxes aligned item by item, and the
' selection and delete handlers depend on that alignment. A found record goes on to
' btnBuildTable_Click, and a miss clears the form. Button4_Click marks the shown record deleted
' and removes it from both combo boxes at the same index.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports ClosedXML.Excel
Partial Public Class FrmApplicationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the record matching the serial number, village and gram typed on the main panel. It
    ''' fills the detail controls and, when a row is found, passes the same sender and e to
    ''' btnBuildTable_Click; otherwise it clears the form.
    ''' </summary>
    Private Sub SearchRecordFromSR(sender As Object, e As EventArgs)

        'Variables
        Dim isFound As Boolean = False



        ' The three list boxes are emptied first because the loop only appends to them. Their
        ' items must stay at matching indexes: item n of each list describes the same construction
        ' entry.
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        'End of declaration
        Dim Query As String = ""
        Dim cmd As OleDb.OleDbCommand = Nothing
        Dim reader As OleDb.OleDbDataReader = Nothing

        'Check sr no exists or not
        Query = "Select * from tblApplication where App_SrNo=@tmpSrNo and App_Village=@tmpVillage and App_Gram=@tmpGram and App_IsDeleted=No"
        ' OleDb binds parameters by position, not by name, so the Add calls must follow the order
        ' of the placeholders in the query: serial, village, gram.
        ConnectToDatabase()
        cmd = New OleDb.OleDbCommand(Query, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpSrNo", txtSrNo.Text))
            .Add(New OleDbParameter("@tmpVillage", cmbVillage.Text))
            .Add(New OleDbParameter("@tmpGram", cmbGram.Text))
        End With

        ' The Finally block closes the reader and disconnects even if a read or conversion inside
        ' the loop throws, for example when a column read without an IsDBNull check holds no
        ' value.
        Try
        reader = cmd.ExecuteReader
        ' If several rows match, the text fields end up with the last row's values, but the list
        ' boxes collect entries from every row. For example, two matching rows with two
        ' construction types each leave four items in each list.
        Do While reader.Read
            isFound = True
            txtName.Text = reader.Item("App_Name")
            txtPropNo.Text = reader.Item("App_PropertyNo")
            txtWifeName.Text = If(IsDBNull(reader.Item("App_WifeName")), "", reader.Item("App_WifeName"))
            txtBhogwatdar.Text = reader.Item("App_Bhogwatdar")
            txtPlotSide1.Text = If(IsDBNull(reader.Item("App_PloatSide1")), "", reader.Item("App_PloatSide1"))
            txtPlotSide2.Text = If(IsDBNull(reader.Item("App_PloatSide2")), "", reader.Item("App_PloatSide2"))
            txtPlotSide3.Text = If(IsDBNull(reader.Item("App_PloatSide3")), "", reader.Item("App_PloatSide3"))
            txtPlotSide4.Text = If(IsDBNull(reader.Item("App_PloatSide4")), "", reader.Item("App_PloatSide4"))
            txtPlotTotalCountSide1.Text = reader.Item("App_PlotTotalCountSide1")
            txtPlotTotalCountSide2.Text = reader.Item("App_PlotTotalCountSide2")
            txtPlotTotalCountSide3.Text = reader.Item("App_PlotTotalCountSide3")
            txtPlotTotalCountSide4.Text = reader.Item("App_PlotTotalCountSide4")
            txtSun1.Text = reader.Item("App_Sun1")
            txtSun2.Text = reader.Item("App_Sun2")
            ' Each of the three construction slots adds one item to all three lists together, or
            ' to none, so a null or empty type skips its side values as well and keeps the lists
            ' aligned.
            If Not IsDBNull(reader.Item("App_ConstructionType1")) AndAlso Not reader.Item("App_ConstructionType1") = "" Then
                lstConstructionType1.Items.Add(reader.Item("App_ConstructionType1"))
                lstConstructionTypeSide1.Items.Add(reader.Item("App_ConstructionTypeSide1_1"))
                lstConstructionTypeSide2.Items.Add(reader.Item("App_ConstructionTypeSide2_1"))
            End If
            If Not IsDBNull(reader.Item("App_ConstructionType2")) AndAlso Not reader.Item("App_ConstructionType2") = "" Then
                lstConstructionType1.Items.Add(reader.Item("App_ConstructionType2"))
                lstConstructionTypeSide1.Items.Add(reader.Item("App_ConstructionTypeSide1_2"))
                lstConstructionTypeSide2.Items.Add(reader.Item("App_ConstructionTypeSide2_2"))
            End If
            If Not IsDBNull(reader.Item("App_ConstructionType3")) AndAlso Not reader.Item("App_ConstructionType3") = "" Then
                lstConstructionType1.Items.Add(reader.Item("App_ConstructionType3"))
                lstConstructionTypeSide1.Items.Add(reader.Item("App_ConstructionTypeSide1_3"))
                lstConstructionTypeSide2.Items.Add(reader.Item("App_ConstructionTypeSide2_3"))
            End If

            txtFirstFloorSide1.Text = reader.Item("App_txtFirstFloorSide1")
            txtFirstFloorSide2.Text = reader.Item("App_txtFirstFloorSide2")
            txtSecondFloorSide1.Text = reader.Item("App_txtSecondFloorSide1")
            txtSecondFloorSide2.Text = reader.Item("App_txtSecondFloorSide2")

            cmbWaterConnection.Text = reader.Item("App_WaterConnection")
            cmbLatrin.Text = reader.Item("App_Latrin")

            ' The Yes/No columns are assigned straight to the check boxes' Checked property.
            cbUdyog.Checked = reader.Item("App_Udyog")
            cbVyavsay.Checked = reader.Item("App_Vyavsay")
            cbNoTax.Checked = reader.Item("App_NoTax")
            cbGharkul.Checked = reader.Item("App_Gharkul")
            cbGotha.Checked = reader.Item("App_Gotha")

        Loop
        Finally
            If reader IsNot Nothing Then reader.Close()
            DisconnectDatabase()
        End Try
        'End of sr no checking
        If isFound = True Then
            btnBuildTable_Click(sender, e)

        Else
            'clear all the controls
            clearAllControls()
        End If
    End Sub
    ''' <summary>
    ''' Loads the record chosen from the search results, matching the serial in cmbsr, the name in
    ''' cmbList and the village and gram from the search panel. Unlike SearchRecordFromSR, it also
    ''' copies district, taluka, gram and village back into the main panel, and it reports a miss
    ''' with a message box.
    ''' </summary>
    Private Sub SearchRecordFromSR1(sender As Object, e As EventArgs)

        clearallcontrolsWithCMB()
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        ' DisconnectDatabase is called here before ConnectToDatabase opens the connection for this
        ' query.
        DisconnectDatabase()
        Dim isFound As Boolean = False
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        'End of declaration
        Dim tmpName As String = cmbList.Text
        Dim tmpVillage As String = cmbVillage1.Text
        Dim tmpGram As String = cmbGram1.Text
        Dim tmpSrno As String = cmbsr.Text
        Dim Query As String = ""
        Dim cmd As OleDb.OleDbCommand = Nothing
        Dim reader As OleDb.OleDbDataReader = Nothing

        'Check sr no exists or not
        Query = "Select * from tblApplication where app_SrNo=@tmpSrNo and App_Name=@tmpName and App_Village=@tmpVillage and App_Gram=@tmpGram and App_IsDeleted=No"
        ConnectToDatabase()
        cmd = New OleDb.OleDbCommand(Query, cnn)
        With cmd.Parameters
            ' The Add order (serial, name, village, gram) matches the placeholder order in the
            ' query. Because OleDb binds by position, the different letter case in "@tmpNAme" has
            ' no effect.
            .Add(New OleDbParameter("@tmpSrNo", tmpSrno))
            .Add(New OleDbParameter("@tmpNAme", tmpName))
            .Add(New OleDbParameter("@tmpVillage", tmpVillage))
            .Add(New OleDbParameter("@tmpGram", tmpGram))

        End With

        reader = cmd.ExecuteReader
        Do While reader.Read
            isFound = True
            txtName.Text = reader.Item("App_Name")
            txtPropNo.Text = reader.Item("App_PropertyNo")
            txtSrNo.Text = reader.Item("App_SrNo")
            'Check whether data exists or not
            If IsDBNull(reader.Item("App_WifeName")) Then
                txtWifeName.Text = ""
            Else
                txtWifeName.Text = reader.Item("App_WifeName")
            End If

            ' When Bhogwatdar, plot side 4 or a plot total count is null, that control is left
            ' unchanged rather than blanked, so it keeps whatever value it had before this call.
            If Not IsDBNull(reader.Item("App_Bhogwatdar")) Then
                txtBhogwatdar.Text = reader.Item("App_Bhogwatdar")
            End If

            'Check whether data exists or not
            If IsDBNull(reader.Item("App_PloatSide1")) Then
                txtPlotSide1.Text = ""
            Else
                txtPlotSide1.Text = reader.Item("App_PloatSide1")
            End If
            If IsDBNull(reader.Item("App_PloatSide2")) Then
                txtPlotSide2.Text = ""
            Else
                txtPlotSide2.Text = reader.Item("App_PloatSide2")
            End If

            If IsDBNull(reader.Item("App_PloatSide3")) Then
                txtPlotSide3.Text = ""
            Else
                txtPlotSide3.Text = reader.Item("App_PloatSide3")
            End If

            If Not IsDBNull(reader.Item("App_PloatSide4")) Then
                txtPlotSide4.Text = reader.Item("App_PloatSide4")
            End If

            If Not IsDBNull(reader.Item("App_PlotTotalCountSide1")) Then
                txtPlotTotalCountSide1.Text = reader.Item("App_PlotTotalCountSide1")
            End If

            If Not IsDBNull(reader.Item("App_PlotTotalCountSide2")) Then
                txtPlotTotalCountSide2.Text = reader.Item("App_PlotTotalCountSide2")
            End If

            If Not IsDBNull(reader.Item("App_PlotTotalCountSide3")) Then
                txtPlotTotalCountSide3.Text = reader.Item("App_PlotTotalCountSide3")
            End If

            If Not IsDBNull(reader.Item("App_PlotTotalCountSide4")) Then
                txtPlotTotalCountSide4.Text = reader.Item("App_PlotTotalCountSide4")
            End If
            txtSun1.Text = reader.Item("App_Sun1")
            txtSun2.Text = reader.Item("App_Sun2")

            ' One temporary string is reused for all three construction slots. An empty value is
            ' treated like a null one, and neither adds any list items.
            Dim tmpConstructionType1 As String = ""


            If reader.Item("App_ConstructionType1") Is DBNull.Value Then
                'Do nothing
            Else
                tmpConstructionType1 = reader.Item("App_ConstructionType1")
                If Not tmpConstructionType1 = "" Then
                    lstConstructionType1.Items.Add(reader.Item("App_ConstructionType1"))
                    lstConstructionTypeSide1.Items.Add(reader.Item("App_ConstructionTypeSide1_1"))
                    lstConstructionTypeSide2.Items.Add(reader.Item("App_ConstructionTypeSide2_1"))
                End If


            End If
            If reader.Item("App_ConstructionType2") Is DBNull.Value Then
                'Do nothing
            Else
                tmpConstructionType1 = reader.Item("App_ConstructionType2")
                If Not tmpConstructionType1 = "" Then
                    lstConstructionType1.Items.Add(reader.Item("App_ConstructionType2"))
                    lstConstructionTypeSide1.Items.Add(reader.Item("App_ConstructionTypeSide1_2"))
                    lstConstructionTypeSide2.Items.Add(reader.Item("App_ConstructionTypeSide2_2"))
                End If
            End If
            If reader.Item("App_ConstructionType3") Is DBNull.Value Then
                'Do nothing
            Else
                tmpConstructionType1 = reader.Item("App_ConstructionType3")
                If Not tmpConstructionType1 = "" Then
                    lstConstructionType1.Items.Add(reader.Item("App_ConstructionType3"))
                    lstConstructionTypeSide1.Items.Add(reader.Item("App_ConstructionTypeSide1_3"))
                    lstConstructionTypeSide2.Items.Add(reader.Item("App_ConstructionTypeSide2_3"))
                End If
            End If


            txtFirstFloorSide1.Text = reader.Item("App_txtFirstFloorSide1")
            txtFirstFloorSide2.Text = reader.Item("App_txtFirstFloorSide2")
            txtSecondFloorSide1.Text = reader.Item("App_txtSecondFloorSide1")
            txtSecondFloorSide2.Text = reader.Item("App_txtSecondFloorSide2")

            cmbWaterConnection.Text = reader.Item("App_WaterConnection")
            cmbLatrin.Text = reader.Item("App_Latrin")

            cbUdyog.Checked = reader.Item("App_Udyog")
            txtSrNo.Text = reader.Item("App_SrNo")
            txtPropNo.Text = reader.Item("App_PropertyNo")
            cbVyavsay.Checked = reader.Item("App_Vyavsay")
            cbNoTax.Checked = reader.Item("App_NoTax")
            cbGharkul.Checked = reader.Item("App_Gharkul")
            cbGotha.Checked = reader.Item("App_Gotha")

            ' These assignments move the record's location into the main-panel combo boxes, which
            ' SearchRecordFromSR and Button4_Click later read.
            cmbDistrict.Text = reader.Item("App_District")
            cmbTaluka.Text = reader.Item("App_Taluka")
            cmbGram.Text = reader.Item("App_Gram")
            cmbVillage.Text = reader.Item("App_Village")
            txtSrNo.Text = reader.Item("App_SrNo")

            txtPropNo.Text = reader.Item("App_PropertyNo")
        Loop
        DisconnectDatabase()
        'End of sr no checking
        If isFound = True Then
            btnBuildTable_Click(sender, e)
        Else
            'clear all the controls
            clearAllControls()
            MsgBox("Not found")
        End If
    End Sub

    ''' <summary>
    ''' Resets the detail panel to an empty record. Text fields are blanked, the floor fields are
    ''' set to 0, the tax and area labels to "0" and the description labels to "-".
    ''' </summary>
    Private Sub clearAllControls()
        txtName.Text = ""
        txtPropNo.Text = ""
        txtWifeName.Text = ""
        txtBhogwatdar.Text = ""
        txtPlotSide1.Text = ""
        txtPlotSide2.Text = ""
        txtPlotSide3.Text = ""
        txtPlotSide4.Text = ""
        txtPlotTotalCountSide1.Text = ""
        txtPlotTotalCountSide2.Text = ""
        txtPlotTotalCountSide3.Text = ""
        txtPlotTotalCountSide4.Text = ""
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        lstConstructionType1.Items.Clear()
        lstConstructionTypeSide1.Items.Clear()
        lstConstructionTypeSide2.Items.Clear()
        lstConstructionType1.Items.Clear()
        ' The integer 0 is converted to the text "0".
        txtFirstFloorSide1.Text = 0
        txtFirstFloorSide2.Text = 0
        txtSecondFloorSide1.Text = 0
        txtSecondFloorSide2.Text = 0
        ' Selects the second entry, so both combo boxes must already hold at least two items or
        ' this line throws.
        cmbWaterConnection.SelectedIndex = 1
        cmbLatrin.SelectedIndex = 1

        cbUdyog.Checked = False
        cbVyavsay.Checked = False
        cbNoTax.Checked = False
        cbGharkul.Checked = False
        cbGotha.Checked = False

        cmbConstructionType.Text = ""

        txtConstructionTypeSide1.Text = ""
        txtConstructionTypeSide2.Text = ""
        cmbConstructionType.Refresh()
        ' Only the district combo is refilled, from tblDistrictMaster, at the end of this method.
        ' Taluka, gram and village are left with no items here.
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
        lblNormalWaterTaxGross.Text = "0"
        lblSpecialWaterTax1.Text = "0"
        lblSpecialWaterTax2.Text = "0"
        lblSpecialWaterTax3.Text = "0"
        lblSpecialWaterTaxGross.Text = "0"
        lblTotalTax1.Text = "0"
        lblTotalTax2.Text = "0"
        lblTotalTax3.Text = "0"
        lblTotalTaxGross.Text = "0"
        lblTotalPlotAreaGross.Text = "0"
        'Add items to combobox
        AddItemsToComboBox("Select * from tblDistrictMaster", cmbDistrict, "District_Name")
    End Sub

    ''' <summary>
    ''' Starts a new entry by clearing the form and enabling Save. Save is disabled while a searched
    ''' record is shown.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        clearallcontrolsWithCMB()
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Clearing the field on entry means typing always starts from an empty value.
    ''' </summary>
    Private Sub txtSun1_Enter(sender As Object, e As EventArgs) Handles txtSun1.Enter
        txtSun1.Clear()
    End Sub
    Private Sub txtSun1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSun1.KeyPress
        ' Chr(13) is the carriage return produced by the Enter key. Pressing it moves focus to
        ' txtSun2, which is cleared first.
        If e.KeyChar = Chr(13) Then ' Handle Return key press
            txtSun2.Clear()
            txtSun2.Focus()
        End If
    End Sub

    Private Sub txtSun1_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles txtSun1.MaskInputRejected

    End Sub

    ''' <summary>
    ''' Shows how many entries lstConstructionType1 holds.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MsgBox(lstConstructionType1.Items.Count)
    End Sub

    Private Sub lstConstructionType1_KeyPress(sender As Object, e As KeyPressEventArgs)
    End Sub

    ''' <summary>
    ''' Mirrors the selection onto the two side lists so the three columns of one entry are
    ''' highlighted together. A selection of -1 clears the other two as well. Setting an index
    ''' beyond a side list's count would throw, which is why the lists must stay the same length.
    ''' </summary>
    Private Sub lstConstructionType1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstConstructionType1.SelectedIndexChanged
        lstConstructionTypeSide1.SelectedIndex = lstConstructionType1.SelectedIndex
        lstConstructionTypeSide2.SelectedIndex = lstConstructionType1.SelectedIndex
    End Sub

    ''' <summary>
    ''' Removes the selected construction entry from all three lists at the same index to keep them
    ''' aligned. When nothing is selected, idx is -1 and nothing is removed.
    ''' </summary>
    Private Sub DeleteItemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteItemToolStripMenuItem.Click
        Dim idx As Integer = lstConstructionType1.SelectedIndex
        If idx >= 0 Then
            lstConstructionType1.Items.RemoveAt(idx)
            lstConstructionTypeSide1.Items.RemoveAt(idx)
            lstConstructionTypeSide2.Items.RemoveAt(idx)
        End If
    End Sub

    ''' <summary>
    ''' Lists every non-deleted application for the chosen gram and village, oldest ID first. Each
    ''' row adds its name to cmbList and its serial to cmbsr, so index n in both refers to the same
    ''' record.
    ''' </summary>
    Private Sub btnSearch_Click_1(sender As Object, e As EventArgs) Handles btnSearch.Click
        cmbList.Items.Clear()
        cmbsr.Items.Clear()
        Dim Query As String = ""
        Dim tmpDistrict As String = cmbDistrict1.Text
        Dim tmpTaluka As String = cmbTaluka1.Text
        Dim tmpGram As String = cmbGram1.Text
        Dim tmpVillage As String = cmbVillage1.Text

        Dim read As OleDbDataReader = Nothing

        Query = "Select * from tblApplication where  App_Gram=@tmpGram and App_Village=@tmpVillage and App_IsDeleted=No order by ID Asc"
        ConnectToDatabase()
        Dim cmd1 As New OleDbCommand(Query, cnn)
        With cmd1.Parameters
            ' The parameter names lack the "@" of the placeholders. This still binds correctly
            ' because OleDb matches parameters by position: gram, then village.
            .Add(New OleDb.OleDbParameter("tmpGram", tmpGram))
            .Add(New OleDb.OleDbParameter("tmpVillage", tmpVillage))
        End With
        read = cmd1.ExecuteReader
        Dim prevSrno As String = ""
        Dim index As Integer = 0
        Do While read.Read = True
            ' Counts the rows read. For example, 12 matching rows show 12 in lblTotalRecords.
            index = index + 1


            'Update ComboBox with all names
            cmbList.Items.Add(read.Item("App_Name"))
            cmbsr.Items.Add(read.Item("App_srno"))

            prevSrno = read.Item("App_srno")
        Loop
        read.Close()
        DisconnectDatabase()
        lblTotalRecords.Text = index

    End Sub

    ''' <summary>
    ''' Selects the serial at the same index as the chosen name, so SearchRecordFromSR1 reads the
    ''' right serial from cmbsr.Text. This tells apart two applicants with the same name. Save is
    ''' then disabled so the loaded record is not saved as a new one.
    ''' </summary>
    Private Sub cmbList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbList.SelectedIndexChanged
        cmbsr.SelectedIndex = cmbList.SelectedIndex
        SearchRecordFromSR1(sender, e)
        btnSave.Enabled = False

    End Sub

    ''' <summary>
    ''' Marks the displayed record as deleted. The serial, gram and village come from the detail
    ''' panel filled by SearchRecordFromSR1, and the name comes from cmbList.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim Query As String = ""
        Dim sGram As String = cmbGram.Text
        Dim sName As String = cmbList.Text
        Dim sNo As String = "Yes"


        Dim cmd As OleDb.OleDbCommand = Nothing
        ' This is a soft delete. The row stays in the table, and every search here filters on
        ' App_IsDeleted=No. The WHERE clause also matches the village, so only rows in that
        ' village of the gram are marked.
        Query = "Update tblApplication set App_IsDeleted=Yes where App_SrNo=@tmpSrNo and App_Name=@tmpName and App_Gram=@tmpGram and App_Village=@tmpVillage"
        ConnectToDatabase()
        cmd = New OleDb.OleDbCommand(Query, cnn)
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpSrNo", txtSrNo.Text))
            .Add(New OleDbParameter("@tmpName", sName))
            .Add(New OleDbParameter("@tmpGram", sGram))
            .Add(New OleDbParameter("@tmpVillage", cmbVillage.Text))
            .Add(New OleDbParameter("@tmpName", sName))

        End With
        ' The number of affected rows is not checked. A beep follows once the statement has run.
        cmd.ExecuteNonQuery()
        Beep()

        clearallcontrolsWithCMB()


        ' Removes the entry at the same index from both combo boxes so names and serials stay
        ' paired.
        Dim delIndex As Integer = cmbList.SelectedIndex
        If delIndex >= 0 Then
            cmbList.Items.RemoveAt(delIndex)
            cmbsr.Items.RemoveAt(delIndex)
        End If
    End Sub
End Class
