''' <summary>
''' Keeps death certificate records in tblMrutyuDakhla through a form where New clears the fields
''' for a fresh entry and choosing a saved row loads it for editing. EditMode is the shared switch:
''' SaveData builds an insert when it is False and an update keyed on the hidden id when it is True.
''' btnSave_Click adds a register entry and reloads the lists only after an insert. The lists
''' lstName, lstCode and lstID are filled from the same query ordered by id, so one index means the
''' same row in all three, and the selection handlers keep their indexes in step.
''' </summary>
Public Class frmMrutyuchaDakhla
    ''' <summary>
    ''' False after load and after New, so a save inserts; SearchData sets it True once a matching
    ''' row is read, so a save updates that row.
    ''' </summary>
    Dim EditMode As Boolean = False
    Private Sub frmRahiwashiDakhala_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The two place combos come from different tables, and cmbPlace1_SelectedIndexChanged
        ' copies indexes across, so the two lists must line up row for row.
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbPlace1, "Village_Name", True)
        AddVillageToComboBox("Select * from tblVillageEnglish", cmbPlace2, "VillageName", False)
        txtID.Text = CheckTotalRecords("Select * from tblMrutyuDakhla", "tblMrutyuDakhla")
        ' The proposed number is the value CheckTotalRecords returns plus 100000: a return of 5
        ' gives 100005.
        txtID.Text = CInt(txtID.Text) + 100000
        ' The form opens locked until New is pressed or a saved row is selected.
        btnSave.Enabled = False
        Panel1.Enabled = False
        ' All three lists use one query and one order, so their items stay parallel by index.
        Dim strSql As String = "Select * from tblMrutyuDakhla order by id asc"
        AddItemsToListBox(strSql, lstName, "MrutyuName1")
        AddItemsToListBox(strSql, lstCode, "MrutyuID")
        AddItemsToListBox(strSql, lstID, "id")
        EditMode = False
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        SaveData()
        Dim varPrice As Double = 20

        ' Only a new certificate adds a register entry with the fee of 20. It comes after SaveData,
        ' so if SaveData throws, nothing is logged and no message is shown.
        If EditMode = False Then AddDakhlaRegister("मृत्यूचा दाखला", txtChildName1.Text, dtRegDAte.Value.Date, txtID.Text, varPrice, cmbPlace1.Text, cmbPlace2.Text)
        MsgBox("दाखला साठविण्यात आला आहे, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
        ' After an edit the lists are not reloaded, so a changed name shows in lstName only after
        ' the form loads again.
        If EditMode = False Then
            Dim strSql As String = "Select * from tblMrutyuDakhla order by id asc"
            AddItemsToListBox(strSql, lstName, "MrutyuName1")
            AddItemsToListBox(strSql, lstCode, "MrutyuID")
            AddItemsToListBox(strSql, lstID, "id")
            ' The query is ordered by id, so the last item is taken as the row just inserted;
            ' selecting it runs lstName_SelectedIndexChanged, which loads the row through
            ' SearchData and sets EditMode to True.
            lstName.SelectedIndex = lstName.Items.Count - 1
        End If

        ' These come after the reselection above because SearchData turns Panel1 and btnSave back
        ' on; setting them here leaves the form locked after every save.
        btnSave.Enabled = False
        Panel1.Enabled = False
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal: ab'c becomes
    ''' ab''c.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    Private Sub SaveData()
        Dim strSql As String = ""
        ' The gram, taluka and district stored with the record are read from labels on frmSplash,
        ' not from this form.
        Dim VarGP As String = frmSplash.lblGram.Text
        Dim VarTal As String = frmSplash.lblTaluka.Text
        Dim VarDist As String = frmSplash.lblDistrict.Text
        Dim DakhlaVillage As String = ""
        Dim DakhlaPlace As String = txtDeathAddress1.Text

        Dim DakhlaGP As String = CheckFieldData("tblDakhlaGP", "DakhlaGP", "")
        Dim DakhlaTaluka As String = CheckFieldData("tblDakhlaGP", "DakhlaTaluka", "")
        Dim DakhlaDistrict As String = CheckFieldData("tblDakhlaGP", "DakhlaDistrict", "")

        Dim sqlCmd As OleDb.OleDbCommand = Nothing
        Dim PArentBirthAddress As String = ""
        Dim ParentPerAddress As String = ""
        Dim ParentBirthAddress1 As String = ""
        Dim ParentPerAddress1 As String = ""
        ' The picker values are taken directly, without the time of day.
        Dim varDate As Date = dtDate.Value.Date
        Dim varRegDate As Date = dtRegDAte.Value.Date
        Dim varBirthDate As Date = dtBirthDate.Value.Date
        PArentBirthAddress = txtBirthAddress1.Text
        ParentBirthAddress1 = txtBirthAddress2.Text
        ParentPerAddress = txtPerAddress1.Text
        ParentPerAddress1 = txtPerAddress2.Text
        Dim varID As Integer
        ' Both statements map fields the same way: txtDeathAddress boxes go to MrutyuPlace,
        ' txtBirthAddress boxes to MrutyuDeathAddress, and dtBirthDate fills both MrutyuDOd
        ' columns. SearchData reads them back through the same mapping.
        If EditMode = False Then
            varID = CInt(txtID.Text)
            strSql = "insert into tblMrutyuDakhla(MrutyuID,MrutyuDate,MrutyuNAme1,MrutyuNAme2,MrutyuSex1,MrutyuSex2,MrutyuDOd1,MrutyuDOd2,MrutyuPlace1,MrutyuPlace2,MrutyuMotherName1,MrutyuMotherName2,MrutyuFatherName1,MrutyuFatherName2,MrutyuDeathAddress1,MrutyuDeathAddress2,MrutyuPerAddress1,MrutyuPerAddress2,MrutyuRegDate,MrutyuShera1,MrutyuShera2,MrutyuGP,MrutyuTaluka,MrutyuDistrict,MrutyuVillage1,MrutyuVillage2)values(" & varID & ",@tmpDate,'" & SqlText(txtChildName1.Text) & "','" & SqlText(txtChildName2.Text) & "','" & SqlText(cmbSex1.Text) & "','" & SqlText(cmbSex2.Text) & "',@tmpDod,@tmpDod,@tmpPlace,'" & SqlText(txtDeathAddress2.Text) & "','" & SqlText(txtMotherName1.Text) & "','" & SqlText(txtMotherName2.Text) & "','" & SqlText(txtFatherName1.Text) & "','" & SqlText(txtFatherName2.Text) & "',@tmpPArentBirthAddress ,'" & SqlText(ParentBirthAddress1) & "',@tmpParentPerAddress1,'" & SqlText(ParentPerAddress1) & "',@tmpRegDate,'" & SqlText(txtShera1.Text) & "','" & SqlText(txtShrea2.Text) & "',@tmpGram,@tmpTaluka,@tmpDistrict,'" & SqlText(cmbPlace1.Text) & "','" & SqlText(cmbPlace2.Text) & "')"
        Else
            If EditMode = True Then
                ' The row is found by the hidden id in lstID, while MrutyuID is rewritten from
                ' txtID, so the displayed number can change without losing the row.
                strSql = "Update tblMrutyuDakhla set MrutyuID=" & CInt(txtID.Text) & ",MrutyuDate=@tmpDate,MrutyuNAme1='" & SqlText(txtChildName1.Text) & "',MrutyuNAme2='" & SqlText(txtChildName2.Text) & "',MrutyuSex1='" & SqlText(cmbSex1.Text) & "',MrutyuSex2='" & SqlText(cmbSex2.Text) & "',MrutyuDOd1=@tmpDod,MrutyuDOd2=@tmpDod,MrutyuPlace1='" & SqlText(txtDeathAddress1.Text) & "',MrutyuPlace2='" & SqlText(txtDeathAddress2.Text) & "',MrutyuMotherName1='" & SqlText(txtMotherName1.Text) & "',MrutyuMotherName2='" & SqlText(txtMotherName2.Text) & "',MrutyuFatherName1='" & SqlText(txtFatherName1.Text) & "',MrutyuFatherName2='" & SqlText(txtFatherName2.Text) & "',MrutyuDeathAddress1='" & SqlText(txtBirthAddress1.Text) & "',MrutyuDeathAddress2='" & SqlText(txtBirthAddress2.Text) & "',MrutyuPerAddress1='" & SqlText(txtPerAddress1.Text) & "',MrutyuPerAddress2='" & SqlText(txtPerAddress2.Text) & "',MrutyuRegDate=@tmpRegDate,MrutyuShera1='" & SqlText(txtShera1.Text) & "',MrutyuShera2='" & SqlText(txtShrea2.Text) & "',MrutyuGP=@tmpGram,MrutyuTaluka=@tmpTaluka,MrutyuDistrict=@tmpDistrict,MrutyuVillage1='" & SqlText(cmbPlace1.Text) & "',MrutyuVillage2='" & SqlText(cmbPlace2.Text) & "' where ID=" & lstID.Text & ""
            End If
        End If
        ConnectToDatabase()

        sqlCmd = New OleDb.OleDbCommand(strSql, cnn)
        With sqlCmd.Parameters
            ' Parameters are added in the order their placeholders first appear in each statement,
            ' since the OLE DB provider binds them by position rather than by name.
            If EditMode = False Then
                .Add(New OleDb.OleDbParameter("@tmpDate", varDate))
                .Add(New OleDb.OleDbParameter("@tmpDod", varBirthDate))
                .Add(New OleDb.OleDbParameter("@tmpPlace", DakhlaPlace))
                .Add(New OleDb.OleDbParameter("@tmpPArentBirthAddress", PArentBirthAddress))
                .Add(New OleDb.OleDbParameter("@tmpParentPerAddress1", ParentPerAddress))
                .Add(New OleDb.OleDbParameter("@tmpRegDate", varRegDate))
                .Add(New OleDb.OleDbParameter("@tmpGram", VarGP))
                .Add(New OleDb.OleDbParameter("@tmpTaluka", VarTal))
                .Add(New OleDb.OleDbParameter("@tmpDistrict", VarDist))
            Else

                If EditMode = True Then
                    .Add(New OleDb.OleDbParameter("@tmpDate", varDate))
                    .Add(New OleDb.OleDbParameter("@tmpDod", varBirthDate))
                    .Add(New OleDb.OleDbParameter("@tmpRegDate", varRegDate))
                    .Add(New OleDb.OleDbParameter("@tmpGram", VarGP))
                    .Add(New OleDb.OleDbParameter("@tmpTaluka", VarTal))
                    .Add(New OleDb.OleDbParameter("@tmpDistrict", VarDist))
                End If
            End If
        End With
        sqlCmd.ExecuteNonQuery()

    End Sub
    Private Sub btnNEw_Click(sender As Object, e As EventArgs) Handles btnNEw.Click
        ' CheckTotalRecords is called again here, so the proposed number reflects rows saved since
        ' the form loaded.
        txtID.Text = CheckTotalRecords("Select * from tblMrutyuDakhla", "tblMrutyuDakhla")
        txtID.Text = CInt(txtID.Text) + 100000
        dtBirthDate.Value = Date.Now.Date
        dtRegDAte.Value = Date.Now.Date
        ' Setting index 0 also moves cmbPlace2 to index 0 through cmbPlace1_SelectedIndexChanged.
        cmbPlace1.SelectedIndex = 0
        ' cmbSex2 follows through cmbSex1_SelectedIndexChanged, so it is not reset separately.
        cmbSex1.SelectedIndex = 0
        txtChildName1.Text = ""
        txtChildName2.Text = ""
        txtFatherName1.Text = ""
        txtFatherName2.Text = ""
        txtMotherName1.Text = ""
        txtMotherName2.Text = ""
        txtShera1.Text = ""
        txtShrea2.Text = ""
        txtDeathAddress1.Text = ""
        txtDeathAddress2.Text = ""
        txtBirthAddress1.Text = ""
        txtBirthAddress2.Text = ""
        txtPerAddress1.Text = ""
        txtPerAddress2.Text = ""
        EditMode = False
        btnSave.Enabled = True
        dtDate.Value = Date.Now.Date
        Panel1.Enabled = True
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim strSql As String = ""
        ' lblID is set from lstID in lstName_SelectedIndexChanged, so this prints the row last
        ' chosen in the name list.
        strSql = "Select * from tblMrutyuDakhla where id=" & lblID.Text & ""
        lblSql.Text = strSql
        ' The query is left in lblSql.Text and ReportMode is set before frmReport is shown as a
        ' borderless child filling MDI.
        ReportMode = "Mrutyu"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub cmbSex1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSex1.SelectedIndexChanged
        ' The two sex combos stay at the same position, so choosing the first picks the matching
        ' entry in the second.
        cmbSex2.SelectedIndex = cmbSex1.SelectedIndex
    End Sub
    Private Sub cmbPlace1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPlace1.SelectedIndexChanged
        cmbPlace2.SelectedIndex = cmbPlace1.SelectedIndex
    End Sub

    Private Sub cmbGao_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Clears every field first, so if no row matches, the form stays empty and EditMode keeps its
    ''' earlier value.
    ''' </summary>
    Private Sub SearchData()
        Panel1.Enabled = True
        Dim strSql As String = ""
        Dim tmpCmd As OleDb.OleDbCommand = Nothing
        Dim tmpReader As OleDb.OleDbDataReader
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

        ' The row is matched on both the code and the name from the selected list items; the code
        ' is placed unquoted, so it must be numeric.
        strSql = "Select * from tblMrutyuDakhla where MrutyuID=" & lstCode.Text & " and MrutyuName1='" & SqlText(lstName.Text) & "'"
        ConnectToDatabase()
        tmpCmd = New OleDb.OleDbCommand(strSql, cnn)
        tmpReader = tmpCmd.ExecuteReader()
        ' If several rows match, each one overwrites the fields and the last one read is what
        ' remains on the form.
        While tmpReader.Read
            dtDate.Value = tmpReader("MrutyuDate")
            dtBirthDate.Value = tmpReader("MrutyuDod1")
            dtRegDAte.Value = tmpReader("MrutyuRegDate")
            txtID.Text = tmpReader("MrutyuID")
            txtChildName1.Text = tmpReader("MrutyuName1")
            txtChildName2.Text = tmpReader("MrutyuName2")
            cmbSex1.Text = tmpReader("MrutyuSex1")
            cmbSex2.Text = tmpReader("MrutyuSex2")
            txtBirthAddress1.Text = tmpReader("MrutyuDeathAddress1")
            txtBirthAddress2.Text = tmpReader("MrutyuDeathAddress2")
            txtMotherName1.Text = tmpReader("MrutyuMotherName1")
            txtMotherName2.Text = tmpReader("MrutyuMotherName2")
            txtFatherName1.Text = tmpReader("MrutyuFatherName1")
            txtFatherName2.Text = tmpReader("MrutyuFatherName2")
            txtPerAddress1.Text = tmpReader("MrutyuPerAddress1")
            txtPerAddress2.Text = tmpReader("MrutyuPerAddress2")
            txtShera1.Text = tmpReader("MrutyuShera1")
            txtShrea2.Text = tmpReader("MrutyuShera2")
            txtDeathAddress1.Text = tmpReader("MrutyuPlace1")
            txtDeathAddress2.Text = tmpReader("MrutyuPlace2")
            cmbPlace1.Text = tmpReader("MrutyuVillage1")
            cmbPlace2.Text = tmpReader("MrutyuVillage2")
            EditMode = True
            btnSave.Enabled = True
        End While
        tmpReader.Close()
        tmpCmd = Nothing : tmpReader = Nothing
    End Sub

    Private Sub lstName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstName.SelectedIndexChanged
        ' Changing lstCode's index here also runs lstCode_SelectedIndexChanged, which syncs lstID
        ' and calls SearchData as well.
        If lstName.Items.Count > 0 Then
            lstCode.SelectedIndex = lstName.SelectedIndex
            lstID.SelectedIndex = lstName.SelectedIndex
            ' An empty name means no valid selection, so lblID and the fields are left as they
            ' were.
            If lstName.Text = "" Then Exit Sub
            lblID.Text = lstID.Items(lstID.SelectedIndex)
            SearchData()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub lstCode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstCode.SelectedIndexChanged
        ' This guard stops the lstCode handler from loading anything before a name is selected.
        If lstName.Text = "" Then Exit Sub
        If lstCode.Items.Count > 0 Then
            lstName.SelectedIndex = lstCode.SelectedIndex
            lstID.SelectedIndex = lstCode.SelectedIndex
            SearchData()
        End If
    End Sub
End Class
