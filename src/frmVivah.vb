''' <summary>
''' विवाहाचा दाखला: entry, list and print, on the pattern of frmJanmachaDakhla. Rows are kept in tblVivahNondani;
''' Print hands frmReport the query in lblSql and ReportMode "Vivah".
''' </summary>
Public Class frmVivah
    ''' <summary>
    ''' EditMode decides whether SaveData inserts or updates and whether btnSave_Click logs a
    ''' register entry. SearchData sets it True when a row is loaded, and btnNEw_Click sets it back
    ''' to False.
    ''' </summary>
    Dim EditMode As Boolean = False
    ''' <summary>
    ''' Loading fills the two village lists, proposes a certificate number, fills the record lists,
    ''' and keeps the entry panel locked until New is pressed or a record is picked.
    ''' </summary>
    Private Sub frmVivah_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' cmbPlace1 gets only the Marathi villages matching @VarGram, while cmbPlace2 gets every
        ' English village name. cmbPlace1_SelectedIndexChanged pairs the two by index.
        Call AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbPlace1, "Village_Name", True)
        Call AddVillageToComboBox("Select * from tblVillageEnglish", cmbPlace2, "VillageName", False)
        ' The proposed certificate number is the current row count plus 100000.
        txtID.Text = CheckTotalRecords("Select * from tblVivahNondani", "tblVivahNondani") + 100000
        ' btnSave and Panel1 stay disabled until btnNEw_Click enables them, or until SearchData
        ' enables them when a record is picked.
        btnSave.Enabled = False
        Panel1.Enabled = False
        Call FillList()
    End Sub

    ''' <summary>
    ''' All three lists are filled by the same ordered query, so one index points to the same row
    ''' in each.
    ''' </summary>
    Private Sub FillList()
        ' The ascending id order puts the newest row last. For example, with ids 4, 7 and 9, index
        ' 2 in each list is the row with id 9.
        Dim str As String = "Select * from tblVivahNondani order by id asc"
        Call AddItemsToListBox(str, lstName, "VivahPatiName1")
        Call AddItemsToListBox(str, lstCode, "VivahID")
        Call AddItemsToListBox(str, lstID, "id")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnNEw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEw.Click
        EditMode = False
        ' A new number is taken again on each New. With 12 rows the proposal is 100012.
        txtID.Text = CheckTotalRecords("Select * from tblVivahNondani", "tblVivahNondani") + 100000
        ' Both dates reset to today with the time part removed.
        dtRegDAte.Value = Date.Now.Date
        dtVivahDate.Value = Date.Now.Date
        ' This also moves cmbPlace2 through cmbPlace1_SelectedIndexChanged.
        cmbPlace1.SelectedIndex = 0
        ' Every free-text field is emptied. Only the dates and the village choice keep a value.
        txtPatiName1.Text = ""
        txtPatiName2.Text = ""
        txtPatiAdhar1.Text = ""
        txtPatiAdhar2.Text = ""
        txtPatiAddress1.Text = ""
        txtPatiAddress2.Text = ""
        txtPatniName1.Text = ""
        txtPatniName2.Text = ""
        txtPatniAdhar1.Text = ""
        txtPatniAdhar2.Text = ""
        txtPatniAddress1.Text = ""
        txtPatniAddress2.Text = ""
        txtKhandNo.Text = ""
        txtSrNo.Text = ""
        txtPlace1.Text = ""
        txtPlace2.Text = ""
        txtShera1.Text = ""
        txtShera2.Text = ""
        btnSave.Enabled = True
        Panel1.Enabled = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' SaveData runs first and reads EditMode as left by New or by the last record picked.
        Call SaveData()
        ' The fixed fee of 20 is logged when a new certificate is saved, not when one is edited.
        Dim varCharge As Double = 20
        ' The register entry takes the first husband name field as the person and txtID as the
        ' certificate number.
        If EditMode = False Then Call AddDakhlaRegister("विवाहाचा दाखला", txtPatiName1.Text, dtRegDAte.Value.Date, txtID.Text, varCharge, cmbPlace1.Text, cmbPlace2.Text)
        MsgBox("दाखला साठविण्यात आला आहे, धन्यवाद !", vbInformation, "ई-ग्रामसेवक संगणक प्रणाली")
        ' The lists are refilled so the saved row is shown and a new one can be found at the end.
        Call FillList()
        ' A new row is last in the list. Selecting it reloads it and sets EditMode, so a second save
        ' updates this row instead of inserting again.
        If EditMode = False Then
            ' Setting the index fires lstName_SelectedIndexChanged, which runs SearchData.
            ' SearchData sets EditMode True and enables btnSave and Panel1.
            lstName.SelectedIndex = lstName.Items.Count - 1
        End If
        ' This runs after that selection, so the form ends locked even though SearchData enabled
        ' it. The user must press New or pick a record to edit again.
        btnSave.Enabled = False
        Panel1.Enabled = False
    End Sub

    ''' <summary>
    ''' SaveData picks the insert or the update text by EditMode, then binds the same parameter list
    ''' to either one.
    ''' </summary>
    Private Sub SaveData()
        Dim str As String
        ' The GP, taluka and district are kept with the row, in Marathi and in English.
        Dim varGram, varTaluka, varDistrict As String
        ' The Marathi GP, taluka and district come from the labels on frmSplash.
        varGram = frmSplash.lblGram.Text
        varTaluka = frmSplash.lblTaluka.Text
        varDistrict = frmSplash.lblDistrict.Text
        Dim varGP, varGPTaluka, varGPDistrict As String
        ' The English GP, taluka and district come from tblDakhlaGP through CheckFieldData.
        varGP = CheckFieldData("tblDakhlaGP", "DakhlaGP", "")
        varGPTaluka = CheckFieldData("tblDakhlaGP", "DakhlaTaluka", "")
        varGPDistrict = CheckFieldData("tblDakhlaGP", "DakhlaDistrict", "")
        If EditMode = False Then
            str = "insert into tblVivahNondani(VivahID,VivahRegDate,VivahGao1,VivahGao2,VivahPatiName1,VivahPatiName2,VivahPatiAdhar1,VivahPatiAdhar2,VivahPatiAddress1,VivahPatiAddress2,VivahPAtniName1,VivahPAtniName2,VivahPatniAdhar1,VivahPatniAdhar2,VivahPatniAddress1,VivahPatniAddress2,VivahDate,VivahKhandNo,VivahSrNo,VivahPlace1,VivahPlace2,VivahShera1,VivahShera2,VivahGram,VivahGramEng,VivahTaluka,VivahTalukaEng,VivahDistrict,VivahDistrictEng)values(@tmpVivahID,@tmpVivahRegDate,@tmpVivahGao1,@tmpVivahGao2,@tmpVivahPatiName1,@tmpVivahPatiName2,@tmpVivahPatiAdhar1,@tmpVivahPatiAdhar2,@tmpVivahPatiAddress1,@tmpVivahPatiAddress2,@tmpVivahPAtniName1,@tmpVivahPAtniName2,@tmpVivahPatniAdhar1,@tmpVivahPatniAdhar2,@tmpVivahPatniAddress1,@tmpVivahPatniAddress2,@tmpVivahDate,@tmpVivahKhandNo,@tmpVivahSrNo,@tmpVivahPlace1,@tmpVivahPlace2,@tmpVivahShera1,@tmpVivahShera2,@tmpVivahGram,@tmpVivahGramEng,@tmpVivahTaluka,@tmpVivahTalukaEng,@tmpVivahDistrict,@tmpVivahDistrictEng)"
        Else
            ' The update targets the row whose id lstID shows. EditMode is True only after
            ' SearchData loaded a row picked in the lists, so lstID then holds that row's id.
            str = "Update tblVivahNondani set VivahID=@tmpVivahID,VivahRegDate=@tmpVivahRegDate,VivahGao1=@tmpVivahGao1,VivahGao2=@tmpVivahGao2,VivahPatiName1=@tmpVivahPatiName1,VivahPatiName2=@tmpVivahPatiName2,VivahPatiAdhar1=@tmpVivahPatiAdhar1,VivahPatiAdhar2=@tmpVivahPatiAdhar2,VivahPatiAddress1=@tmpVivahPatiAddress1,VivahPatiAddress2=@tmpVivahPatiAddress2,VivahPAtniName1=@tmpVivahPAtniName1,VivahPAtniName2=@tmpVivahPAtniName2,VivahPatniAdhar1=@tmpVivahPatniAdhar1,VivahPatniAdhar2=@tmpVivahPatniAdhar2,VivahPatniAddress1=@tmpVivahPatniAddress1,VivahPatniAddress2=@tmpVivahPatniAddress2,VivahDate=@tmpVivahDate,VivahKhandNo=@tmpVivahKhandNo,VivahSrNo=@tmpVivahSrNo,VivahPlace1=@tmpVivahPlace1,VivahPlace2=@tmpVivahPlace2,VivahShera1=@tmpVivahShera1,VivahShera2=@tmpVivahShera2,VivahGram=@tmpVivahGram,VivahGramEng=@tmpVivahGramEng,VivahTaluka=@tmpVivahTaluka,VivahTalukaEng=@tmpVivahTalukaEng,VivahDistrict=@tmpVivahDistrict,VivahDistrictEng=@tmpVivahDistrictEng where ID=" & CInt(lstID.Text) & ""
        End If
        Call ConnectToDatabase()
        Dim cmd As New OleDb.OleDbCommand(str, cnn)
        ' OLE DB binds parameters by position, so the insert and the update list their placeholders
        ' in the same order as these Add calls.
        With cmd.Parameters
            ' CInt throws when txtID is not a whole number. That happens before ExecuteNonQuery,
            ' so nothing is written.
            .Add(New OleDb.OleDbParameter("@tmpVivahID", CInt(txtID.Text)))
            ' Only the date part is stored, with no time of day.
            .Add(New OleDb.OleDbParameter("@tmpVivahRegDate", dtRegDAte.Value.Date))
            .Add(New OleDb.OleDbParameter("@tmpVivahGao1", cmbPlace1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahGao2", cmbPlace2.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatiName1", txtPatiName1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatiName2", txtPatiName2.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatiAdhar1", txtPatiAdhar1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatiAdhar2", txtPatiAdhar2.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatiAddress1", txtPatiAddress1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatiAddress2", txtPatiAddress2.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPAtniName1", txtPatniName1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPAtniName2", txtPatniName2.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatniAdhar1", txtPatniAdhar1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatniAdhar2", txtPatniAdhar2.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatniAddress1", txtPatniAddress1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPatniAddress2", txtPatniAddress2.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahDate", dtVivahDate.Value.Date))
            .Add(New OleDb.OleDbParameter("@tmpVivahKhandNo", txtKhandNo.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahSrNo", txtSrNo.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPlace1", txtPlace1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahPlace2", txtPlace2.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahShera1", txtShera1.Text))
            .Add(New OleDb.OleDbParameter("@tmpVivahShera2", txtShera2.Text))
            ' Each place column pair stores the Marathi value first, then the English value in the
            ' Eng column.
            .Add(New OleDb.OleDbParameter("@tmpVivahGram", varGram))
            .Add(New OleDb.OleDbParameter("@tmpVivahGramEng", varGP))
            .Add(New OleDb.OleDbParameter("@tmpVivahTaluka", varTaluka))
            .Add(New OleDb.OleDbParameter("@tmpVivahTalukaEng", varGPTaluka))
            .Add(New OleDb.OleDbParameter("@tmpVivahDistrict", varDistrict))
            .Add(New OleDb.OleDbParameter("@tmpVivahDistrictEng", varGPDistrict))
        End With
        ' If the command fails, the exception leaves btnSave_Click before the register entry, the
        ' message and the list refresh.
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' This form sets lblID only in lstName_SelectedIndexChanged. An entry that is new and not yet
    ''' saved is therefore not the one printed.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' frmReport copies the columns by position into dsIndex.tblVivahNondani (FillVivahDakhla), so they are
        ' listed in that table's order. The record printed is the one last picked in lstName.
        lblSql.Text = "Select ID,VivahID,VivahRegDate,VivahGao1,VivahGao2,VivahPatiName1,VivahPatiName2,VivahPatiAdhar1,VivahPatiAdhar2,VivahPatiAddress1,VivahPatiAddress2,VivahPAtniName1,VivahPAtniName2,VivahPatniAdhar1,VivahPatniAdhar2,VivahPatniAddress1,VivahPatniAddress2,VivahDate,VivahKhandNo,VivahSrNo,VivahPlace1,VivahPlace2,VivahShera1,VivahShera2,VivahGram,VivahGramEng,VivahTaluka,VivahTalukaEng,VivahDistrict,VivahDistrictEng,VivahIsDeleted from tblVivahNondani where ID=" & lblID.Text & ""
        ' ReportMode is the shared value frmReport reads to choose how it fills the report from
        ' lblSql.
        ReportMode = "Vivah"
        ' frmReport opens inside the MDI parent and fills it, with no border or control box.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub cmbPlace1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPlace1.SelectedIndexChanged
        ' Both village lists load in the same order, so the index pairs the Marathi and English names.
        cmbPlace2.SelectedIndex = cmbPlace1.SelectedIndex
    End Sub

    ''' <summary>
    ''' SearchData loads the row whose id is in lstID into the fields. The GP, taluka and district
    ''' columns are not loaded, so a later update rewrites them from the current settings.
    ''' </summary>
    Private Sub SearchData()
        ' Panel1 is enabled even when no row matches. In that case EditMode and btnSave keep their
        ' earlier values, because they are set only inside the loop.
        Panel1.Enabled = True
        Call ConnectToDatabase()
        Dim cmd As New OleDb.OleDbCommand("Select * from tblVivahNondani where ID=" & lstID.Text & "", cnn)
        Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
        While reader.Read
            txtID.Text = reader("VivahID").ToString
            ' CDate throws if the stored date is empty, which leaves the form partly filled.
            dtRegDAte.Value = CDate(reader("VivahRegDate"))
            ' This sets cmbPlace1 first because a matching text may move its index and re-pair
            ' cmbPlace2. The next line then restores the stored English name.
            cmbPlace1.Text = reader("VivahGao1").ToString
            cmbPlace2.Text = reader("VivahGao2").ToString
            txtPatiName1.Text = reader("VivahPatiName1").ToString
            txtPatiName2.Text = reader("VivahPatiName2").ToString
            txtPatiAdhar1.Text = reader("VivahPatiAdhar1").ToString
            txtPatiAdhar2.Text = reader("VivahPatiAdhar2").ToString
            txtPatiAddress1.Text = reader("VivahPatiAddress1").ToString
            txtPatiAddress2.Text = reader("VivahPatiAddress2").ToString
            txtPatniName1.Text = reader("VivahPAtniName1").ToString
            txtPatniName2.Text = reader("VivahPAtniName2").ToString
            txtPatniAdhar1.Text = reader("VivahPatniAdhar1").ToString
            txtPatniAdhar2.Text = reader("VivahPatniAdhar2").ToString
            txtPatniAddress1.Text = reader("VivahPatniAddress1").ToString
            txtPatniAddress2.Text = reader("VivahPatniAddress2").ToString
            dtVivahDate.Value = CDate(reader("VivahDate"))
            txtKhandNo.Text = reader("VivahKhandNo").ToString
            txtSrNo.Text = reader("VivahSrNo").ToString
            txtPlace1.Text = reader("VivahPlace1").ToString
            txtPlace2.Text = reader("VivahPlace2").ToString
            txtShera1.Text = reader("VivahShera1").ToString
            txtShera2.Text = reader("VivahShera2").ToString
            EditMode = True
            btnSave.Enabled = True
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' The three lists move together by index. Setting lstCode fires its handler, which sets
    ''' lstName to the same index, so nothing fires again.
    ''' </summary>
    Private Sub lstName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstName.SelectedIndexChanged
        If lstName.Items.Count > 0 Then
            lstCode.SelectedIndex = lstName.SelectedIndex
            lstID.SelectedIndex = lstName.SelectedIndex
            ' The check comes after lstCode and lstID are synced. An empty name, as with no
            ' selection, loads nothing and leaves lblID as it was.
            If lstName.Text = "" Then
                Exit Sub
            End If
            ' lblID keeps the picked row's id for btnPrint_Click.
            lblID.Text = CStr(lstID.Items(lstID.SelectedIndex))
            Call SearchData()
        End If
    End Sub

    Private Sub lstCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCode.SelectedIndexChanged
        ' When lstName has no text, a pick in lstCode does nothing.
        If lstName.Text = "" Then
            Exit Sub
        End If
        If lstCode.Items.Count > 0 Then
            ' lblID is updated through the lstName handler that this assignment fires.
            lstName.SelectedIndex = lstCode.SelectedIndex
        End If
    End Sub
End Class
