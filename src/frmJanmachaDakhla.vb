''' <summary>
''' Enters, edits, lists and prints rows of tblJanmDakhla, where most fields come in pairs (…1 and
''' …2) that are filled side by side. Three list boxes are loaded from the same ordered query, so
''' one index names the same row in each of them. Picking a list entry loads that row through
''' SearchData and turns EditMode on. btnNEw clears the fields, proposes a new JanmID and turns
''' EditMode off. btnSave_Click calls SaveData, which inserts or updates depending on EditMode, then
''' logs a register entry for new rows only and reloads the lists.
''' </summary>
Public Class frmJanmachaDakhla
    ''' <summary>
    ''' False makes SaveData insert a new row; True makes it update the row whose id is in lstID.
    ''' Only SearchData sets it True, and only when it reads a row; btnNEw sets it False.
    ''' </summary>
    Dim EditMode As Boolean = False
    Private Sub frmRahiwashiDakhala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbPlace1, "Village_Name", True)
        Call AddVillageToComboBox("Select * from tblVillageEnglish", cmbPlace2, "VillageName", False)
        ' The proposed JanmID is the value returned by CheckTotalRecords plus 100000. For example,
        ' a return of 12 gives 100012.
        txtID.Text = CheckTotalRecords("Select * from tblJAnmDakhla", "tblJAnmDakhla")
        txtID.Text = CInt(txtID.Text) + 100000
        ' Saving and editing stay locked until the user presses New or picks an existing entry.
        btnSave.Enabled = False
        Panel1.Enabled = False

        ' All three lists are filled by the same query in the same id order, so index i in
        ' lstName, lstCode and lstID refers to one row; lstID supplies the key that SearchData and
        ' the update use.
        Dim str As String
        str = "Select * from tblJanmDakhla order by id asc"
        Call AddItemsToListBox(str, lstName, "JanmChildNAme1")
        Call AddItemsToListBox(str, lstCode, "JanmID")
        Call AddItemsToListBox(str, lstID, "id")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The save runs first, so if it throws, no register entry is logged and no message is
        ' shown.
        Call SaveData()
        ' This fixed fee of 20 is logged when a new record is saved, not when one is edited.
        Dim varCharge As Double = 20
        ' Only an insert is logged; an edit of an existing row adds nothing to the register.
        If EditMode = False Then Call AddDakhlaRegister("जन्माचा दाखला", txtChildName1.Text, dtRegDAte.Value.Date, txtID.Text, varCharge, cmbPlace1.Text, cmbPlace2.Text)
        MsgBox("दाखला साठविण्यात आला आहे, धन्यवाद !", vbInformation, "ई-ग्रामसेवक संगणक प्रणाली")

        Dim str As String
        str = "Select * from tblJanmDakhla order by id asc"
        Call AddItemsToListBox(str, lstName, "JanmChildNAme1")
        Call AddItemsToListBox(str, lstCode, "JanmID")
        Call AddItemsToListBox(str, lstID, "id")
        ' With the lists in ascending id order, the last entry is the row with the highest id.
        ' Selecting it raises lstName_SelectedIndexChanged, which reads the row through SearchData
        ' and sets EditMode to True, so a further save updates that row instead of inserting
        ' another.
        If EditMode = False Then
            lstName.SelectedIndex = lstName.Items.Count - 1
        End If
        ' These run after the reselection above, so they lock the form again even though
        ' SearchData has just enabled it.
        btnSave.Enabled = False
        Panel1.Enabled = False
    End Sub
    Private Sub SaveData()
        Dim str As String = ""
        Dim varPlace As String
        varPlace = cmbPlace1.Text
        Dim varGram, varTaluka, varDistrict As String
        ' Gram, taluka and district are read from frmSplash labels and are written only on insert.
        varGram = frmSplash.lblGram.Text
        varTaluka = frmSplash.lblTaluka.Text
        varDistrict = frmSplash.lblDistrict.Text

        Dim varChildNAme1, varBirthAddress1, varBirthaddress2 As String
        varChildNAme1 = ""
        Dim varJanmplace1 As String
        varJanmplace1 = txtPlace1.Text
        Dim varVillageName As String
        varVillageName = CheckFieldData("tblVillageEnglish", "VillageName", " where VillageNo=" & cmbPlace1.SelectedIndex & "")
        Dim varGP, varGPTaluka, varGPDistrict As String
        varGP = CheckFieldData("tblDakhlaGP", "DakhlaGP", "")
        varGPTaluka = CheckFieldData("tblDakhlaGP", "DakhlaTaluka", "")
        varGPDistrict = CheckFieldData("tblDakhlaGP", "DakhlaDistrict", "")

        Dim cmd As OleDb.OleDbCommand

        varBirthAddress1 = ""
        varBirthaddress2 = ""
        Dim varPerAddress1, varPerAddress2 As String
        varPerAddress1 = ""
        varPerAddress2 = ""


        Dim varJanmDate, varRegDate, varDOB As Date

        ' .Date drops the time part. dtBirthDate supplies the one value bound to both DOB columns.
        varJanmDate = dtDate.Value.Date
        varRegDate = dtRegDAte.Value.Date
        varDOB = dtBirthDate.Value.Date
        varBirthAddress1 = txtBirthAddress1.Text
        varBirthaddress2 = txtBirthAddress2.Text
        varPerAddress1 = txtPerAddress1.Text
        varPerAddress2 = txtPerAddress2.Text
        If EditMode = False Then
            Dim varMareteID As Integer
            ' CInt throws if txtID does not hold a number; the ID is joined into the SQL text
            ' rather than passed as a parameter.
            varMareteID = CInt(txtID.Text)

            str = "insert into tblJanmDakhla(JanmID,JanmDate,JanmChildNAme1,JanmChildNAme2,JanmSex1,JanmSex2,JanmDOB1,JanmDOB2,JanmPlace1,JanmPlace2,JanmMotherName1,JanmMotherName2,JanmFatherName1,JanmFatherName2,JanmBirthParentAddress1,JanmBirthParentAddress2,JanmPerAddress1,JanmPerAddress2,JanmRegDate,JanmShera1,JanmShera2,JanmGP,JanmTaluka,JanmDistrict,JanmVillage,JanmVillage1)values(" & varMareteID & ",@tmpDate,@tmpChildName1,@tmpChildName2,@tmpSex1,@tmpSex2,@tmpBirthDate,@tmpBirthDate,@tmpPlace,@tmpPlace2,@tmpMotherName1,@tmpMotherName2,@tmpFatherName1,@tmpFatherName2,@tmpPArentBirthAddress ,@tmpBirthAddress2,@tmpParentPerAddress1,@tmpPerAddress2,@tmpNondniDate,@tmpShera1,@tmpShera2,@tmpGram,@tmpTaluka,@tmpDistrict,@tmpVillage,@tmpVillage1)"


        ElseIf EditMode = True Then

            ' The WHERE clause matches ID from the selected lstID entry, not JanmID, so JanmID
            ' itself can be changed here. JanmGP, JanmTaluka and JanmDistrict are not in the SET
            ' list and keep their insert-time values.
            str = "Update tblJanmDakhla set JanmID=" & CInt(txtID.Text) & ",JanmDate=@tmpDate,JanmChildNAme1=@tmpChildName1,JanmChildNAme2=@tmpChildName2,JanmSex1=@tmpSex1,JanmSex2=@tmpSex2,JanmDOB1=@tmpBirthDate,JanmDOB2=@tmpBirthDate,JanmPlace1=@tmpPlace,JanmPlace2=@tmpPlace2,JanmMotherName1=@tmpMotherName1,JanmMotherName2=@tmpMotherName2,JanmFatherName1=@tmpFatherName1,JanmFatherName2=@tmpFatherName2,JanmBirthParentAddress1=@tmpPArentBirthAddress,JanmBirthParentAddress2=@tmpBirthAddress2,JanmPerAddress1=@tmpParentPerAddress1,JanmPerAddress2=@tmpPerAddress2,JanmRegDate=@tmpNondniDate,JanmShera1=@tmpShera1,JanmShera2=@tmpShera2,JanmVillage=@tmpVillage, JanmVillage1=@tmpVillage1 where ID=" & CInt(lstID.Text) & ""

        End If

        Call ConnectToDatabase()
        cmd = New OleDb.OleDbCommand(str, cnn)
        With cmd.Parameters
            .Add(New OleDb.OleDbParameter("@tmpDate", CType(varJanmDate, Date)))
            .Add(New OleDb.OleDbParameter("@tmpChildName1", CType(txtChildName1.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpChildName2", CType(txtChildName2.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpSex1", CType(cmbSex1.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpSex2", CType(cmbSex2.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpBirthDate", CType(varDOB, Date)))
            .Add(New OleDb.OleDbParameter("@tmpPlace", CType(varJanmplace1, String)))
            .Add(New OleDb.OleDbParameter("@tmpPlace2", CType(txtPlace2.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpMotherName1", CType(txtMotherName1.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpMotherName2", CType(txtMotherName2.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpFatherName1", CType(txtFatherName1.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpFatherName2", CType(txtFatherName2.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpPArentBirthAddress", CType(varBirthAddress1, String)))
            .Add(New OleDb.OleDbParameter("@tmpBirthAddress2", CType(varBirthaddress2, String)))
            .Add(New OleDb.OleDbParameter("@tmpParentPerAddress1", CType(varPerAddress1, String)))
            .Add(New OleDb.OleDbParameter("@tmpPerAddress2", CType(varPerAddress2, String)))
            .Add(New OleDb.OleDbParameter("@tmpNondniDate", CType(varRegDate, Date)))
            .Add(New OleDb.OleDbParameter("@tmpShera1", CType(txtShera1.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpShera2", CType(txtShrea2.Text, String)))
            ' Only the insert text names @tmpGram, @tmpTaluka and @tmpDistrict, so these three are
            ' added only when EditMode is False.
            If EditMode = False Then
                .Add(New OleDb.OleDbParameter("@tmpGram", CType(varGram, String)))
                .Add(New OleDb.OleDbParameter("@tmpTaluka", CType(varTaluka, String)))
                .Add(New OleDb.OleDbParameter("@tmpDistrict", CType(varDistrict, String)))
            End If
            .Add(New OleDb.OleDbParameter("@tmpVillage", CType(cmbPlace1.Text, String)))
            .Add(New OleDb.OleDbParameter("@tmpVillage1", CType(cmbPlace2.Text, String)))
        End With
        cmd.ExecuteNonQuery()
        ' The lists are reloaded after an insert so that the new row appears; an update changes no
        ' row count and skips this.
        If EditMode = False Then
            str = "Select * from tblJanmDakhla order by id asc"
            Call AddItemsToListBox(str, lstName, "JanmChildNAme1")
            Call AddItemsToListBox(str, lstCode, "JanmID")
            Call AddItemsToListBox(str, lstID, "id")
        End If
    End Sub

    ''' <summary>
    ''' EditMode is cleared first so that the next save inserts. The ID is proposed with the same
    ''' formula as on load, e.g. a count of 40 gives 100040.
    ''' </summary>
    Private Sub btnNEw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEw.Click
        EditMode = False
        txtID.Text = CheckTotalRecords("Select * from tblJanmDakhla", "tblJanmDakhla")
        txtID.Text = CInt(txtID.Text) + 100000

        dtBirthDate.Value = Date.Now.Date
        dtRegDAte.Value = Date.Now.Date
        ' Setting index 0 needs at least one item and raises the handlers that copy the index into
        ' cmbSex2 and cmbPlace2. The place texts are then blanked below anyway.
        cmbPlace1.SelectedIndex = 0
        cmbSex1.SelectedIndex = 0
        txtChildName1.Text = ""
        txtChildName2.Text = ""
        txtFatherName1.Text = ""
        txtFatherName2.Text = ""
        txtMotherName1.Text = ""

        txtMotherName2.Text = ""
        txtShera1.Text = ""
        txtShrea2.Text = ""

        txtPlace1.Text = ""
        txtPlace2.Text = ""
        cmbPlace1.Text = ""
        cmbPlace2.Text = ""
        txtBirthAddress1.Text = ""
        txtBirthAddress2.Text = ""
        txtPerAddress1.Text = ""
        txtPerAddress2.Text = ""

        ' Only now can the user type and save a new row.
        btnSave.Enabled = True
        dtDate.Value = Date.Now.Date
        Panel1.Enabled = True
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim str As String = ""
        ' lblID is set by lstName_SelectedIndexChanged from the lstID entry, so the report covers
        ' the row last picked in the list.
        str = "Select * from tblJanmDakhla where ID=" & lblID.Text & ""
        lblSql.Text = str
        ' The query is left in lblSql and ReportMode is set before frmReport is shown as a
        ' borderless MDI child that fills MDI.
        ReportMode = "Janm"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub cmbSex1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSex1.SelectedIndexChanged
        ' Keeps the second sex combo on the same position as the first; e.g. choosing index 1 in
        ' cmbSex1 selects index 1 in cmbSex2. Both combos must hold items in matching order.
        cmbSex2.SelectedIndex = cmbSex1.SelectedIndex
    End Sub

    Private Sub cmbPlace1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbPlace2.SelectedIndex = cmbPlace1.SelectedIndex
    End Sub

    Private Sub cmbGao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbPlace2.SelectedIndex = cmbPlace1.SelectedIndex
    End Sub
    Private Sub cmbPlace1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPlace1.SelectedIndexChanged
        ' The only place-copy handler wired by Handles; it keeps cmbPlace2 on the same index as
        ' cmbPlace1, so both lists must match in count and order.
        cmbPlace2.SelectedIndex = cmbPlace1.SelectedIndex
    End Sub
    ''' <summary>
    ''' Clears every field before reading, so an id with no row leaves a blank form. EditMode and
    ''' btnSave change only inside the loop, so without a row they keep their previous state.
    ''' </summary>
    Private Sub SearchData()
        Panel1.Enabled = True
        Dim str As String = ""
        Dim cmd As OleDb.OleDbCommand
        dtDate.Value = Date.Now.Date
        dtBirthDate.Value = Date.Now.Date
        dtRegDAte.Value = Date.Now.Date

        txtID.Text = ""
        txtChildName1.Text = ""
        txtChildName2.Text = ""
        cmbSex1.Text = ""
        cmbSex2.Text = ""
        txtBirthAddress1.Text = ""
        txtBirthAddress2.Text = ""
        txtMotherName1.Text = ""
        txtMotherName2.Text = ""
        txtFatherName1.Text = ""
        txtFatherName2.Text = ""
        txtPerAddress1.Text = ""
        txtPerAddress2.Text = ""
        txtShera1.Text = ""
        txtShrea2.Text = ""


        cmbPlace1.Text = ""
        cmbPlace2.Text = ""
        ' Reads the row whose id is the current lstID text; that list must already be synced to
        ' the picked name.
        str = "Select * from tblJanmDakhla where id=" & lstID.Text & ""
        Call ConnectToDatabase()
        cmd = New OleDb.OleDbCommand(str, cnn)
        Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
        While reader.Read
            ' CDate and CStr throw on a DBNull value; only the two village columns below are
            ' checked for null.
            dtDate.Value = CDate(reader("JanmDate"))
            dtBirthDate.Value = CDate(reader("JanmDOB1"))
            dtRegDAte.Value = CDate(reader("JanmRegDate"))

            txtID.Text = CStr(reader("JanmID"))
            txtChildName1.Text = CStr(reader("JanmChildNAme1"))
            txtChildName2.Text = CStr(reader("JanmChildNAme2"))

            cmbSex1.Text = CStr(reader("JanmSex1"))
            cmbSex2.Text = CStr(reader("JanmSex2"))

            txtBirthAddress1.Text = CStr(reader("JanmBirthParentAddress1"))
            txtBirthAddress2.Text = CStr(reader("JanmBirthParentAddress2"))

            txtMotherName1.Text = CStr(reader("JanmMotherName1"))
            txtMotherName2.Text = CStr(reader("JanmMotherName2"))

            txtFatherName1.Text = CStr(reader("JanmFatherName1"))
            txtFatherName2.Text = CStr(reader("JanmFatherName2"))


            txtPerAddress1.Text = CStr(reader("JanmPerAddress1"))
            txtPerAddress2.Text = CStr(reader("JanmPerAddress2"))
            txtShera1.Text = CStr(reader("JanmShera1"))
            txtShrea2.Text = CStr(reader("JanmShera2"))
            txtPlace1.Text = CStr(reader("JanmPlace1"))
            txtPlace2.Text = CStr(reader("JanmPlace2"))

            If IsDBNull(reader("JanmVillage")) Then
                cmbPlace1.Text = ""
            Else
                cmbPlace1.Text = CStr(reader("JanmVillage"))
            End If

            If IsDBNull(reader("JanmVillage1")) Then
                cmbPlace2.Text = ""
            Else
                cmbPlace2.Text = CStr(reader("JanmVillage1"))
            End If


            EditMode = True
            btnSave.Enabled = True
        End While
        reader.Close()
        cmd = Nothing
        reader = Nothing

    End Sub

    Private Sub lstName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstName.SelectedIndexChanged
        ' The count check skips the empty list. The other two lists move to the same index so that
        ' lstID.Text and lblID name this row's id. An empty name text exits before lblID and the
        ' form are touched.
        If lstName.Items.Count > 0 Then
            lstCode.SelectedIndex = lstName.SelectedIndex
            lstID.SelectedIndex = lstName.SelectedIndex
            If lstName.Text = "" Then
                Exit Sub
            End If
            lblID.Text = CStr(lstID.Items(lstID.SelectedIndex))
            Call SearchData()
        End If
    End Sub

    Private Sub lstCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCode.SelectedIndexChanged
        ' Mirrors the name handler. It first checks lstName.Text, so nothing loads while the name
        ' list has no selected text.
        If lstName.Text = "" Then
            Exit Sub
        End If
        If lstCode.Items.Count > 0 Then
            lstName.SelectedIndex = lstCode.SelectedIndex
            lstID.SelectedIndex = lstCode.SelectedIndex
            Call SearchData()
        End If
    End Sub

    Private Sub cmbSex2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSex2.SelectedIndexChanged

    End Sub
End Class
