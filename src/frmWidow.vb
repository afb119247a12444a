''' <summary>
''' विधवा असल्याचा दाखला: entry, list and print, on the pattern of frmJanmachaDakhla. Rows are kept in tblWidow;
''' Print hands frmReport the query in lblSql and ReportMode "Widow".
''' </summary>
Public Class frmWidow
    ''' <summary>
    ''' False makes SaveData insert a new row. True makes it update the row whose id is selected in
    ''' lstID. SearchData sets it to True and btnNEw_Click sets it back to False.
    ''' </summary>
    Dim EditMode As Boolean = False
    Private Sub frmWidow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbPlace1, "Village_Name", True)
        Call AddVillageToComboBox("Select * from tblVillageEnglish", cmbPlace2, "VillageName", False)
        ' The proposed certificate number is the current row count plus 100000.
        txtID.Text = CheckTotalRecords("Select * from tblWidow", "tblWidow") + 100000
        ' The form stays locked until New is pressed or a record is picked from the list.
        btnSave.Enabled = False
        Panel1.Enabled = False
        Call FillList()
    End Sub

    ''' <summary>
    ''' All three lists are filled by the same ordered query, so one index points to the same row
    ''' in each.
    ''' </summary>
    Private Sub FillList()
        Dim str As String = "Select * from tblWidow order by id asc"
        Call AddItemsToListBox(str, lstName, "WidAppName1")
        Call AddItemsToListBox(str, lstCode, "WidID")
        Call AddItemsToListBox(str, lstID, "id")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnNEw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEw.Click
        EditMode = False
        txtID.Text = CheckTotalRecords("Select * from tblWidow", "tblWidow") + 100000
        dtRegDAte.Value = Date.Now.Date
        ' This also moves cmbPlace2 through cmbPlace1_SelectedIndexChanged.
        cmbPlace1.SelectedIndex = 0
        txtAppName1.Text = ""
        txtAppName2.Text = ""
        txtPatiName1.Text = ""
        txtPatiName2.Text = ""
        txtAdhar1.Text = ""
        txtAdhar2.Text = ""
        btnSave.Enabled = True
        Panel1.Enabled = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call SaveData()
        ' The fixed fee of 20 is logged when a new certificate is saved, not when one is edited.
        Dim varCharge As Double = 20
        If EditMode = False Then Call AddDakhlaRegister("विधवा असल्याचा दाखला", txtAppName1.Text, dtRegDAte.Value.Date, txtID.Text, varCharge, cmbPlace1.Text, cmbPlace2.Text)
        MsgBox("दाखला साठविण्यात आला आहे, धन्यवाद !", vbInformation, "ई-ग्रामसेवक संगणक प्रणाली")
        Call FillList()
        ' A new row is last in the list. Selecting it reloads it and sets EditMode, so a second save
        ' updates this row instead of inserting again.
        If EditMode = False Then
            lstName.SelectedIndex = lstName.Items.Count - 1
        End If
        btnSave.Enabled = False
        Panel1.Enabled = False
    End Sub

    Private Sub SaveData()
        Dim str As String
        ' The GP, taluka and district are kept with the row, in Marathi and in English.
        Dim varGram, varTaluka, varDistrict As String
        varGram = frmSplash.lblGram.Text
        varTaluka = frmSplash.lblTaluka.Text
        varDistrict = frmSplash.lblDistrict.Text
        Dim varGP, varGPTaluka, varGPDistrict As String
        varGP = CheckFieldData("tblDakhlaGP", "DakhlaGP", "")
        varGPTaluka = CheckFieldData("tblDakhlaGP", "DakhlaTaluka", "")
        varGPDistrict = CheckFieldData("tblDakhlaGP", "DakhlaDistrict", "")
        If EditMode = False Then
            str = "insert into tblWidow(WidID,WidRegDAte,WidAppName1,WidAppName2,WidPatiName1,WidPatiName2,WidAppAdhar1,WidAppAdhar2,WidVillage1,WidVillage2,WidGram1,WidGram2,WidTaluka1,WidTaluka2,WidDist1,WidDist2)values(@tmpWidID,@tmpWidRegDAte,@tmpWidAppName1,@tmpWidAppName2,@tmpWidPatiName1,@tmpWidPatiName2,@tmpWidAppAdhar1,@tmpWidAppAdhar2,@tmpWidVillage1,@tmpWidVillage2,@tmpWidGram1,@tmpWidGram2,@tmpWidTaluka1,@tmpWidTaluka2,@tmpWidDist1,@tmpWidDist2)"
        Else
            str = "Update tblWidow set WidID=@tmpWidID,WidRegDAte=@tmpWidRegDAte,WidAppName1=@tmpWidAppName1,WidAppName2=@tmpWidAppName2,WidPatiName1=@tmpWidPatiName1,WidPatiName2=@tmpWidPatiName2,WidAppAdhar1=@tmpWidAppAdhar1,WidAppAdhar2=@tmpWidAppAdhar2,WidVillage1=@tmpWidVillage1,WidVillage2=@tmpWidVillage2,WidGram1=@tmpWidGram1,WidGram2=@tmpWidGram2,WidTaluka1=@tmpWidTaluka1,WidTaluka2=@tmpWidTaluka2,WidDist1=@tmpWidDist1,WidDist2=@tmpWidDist2 where ID=" & CInt(lstID.Text) & ""
        End If
        Call ConnectToDatabase()
        Dim cmd As New OleDb.OleDbCommand(str, cnn)
        ' OLE DB binds parameters by position, so the insert and the update list their placeholders
        ' in the same order as these Add calls.
        With cmd.Parameters
            .Add(New OleDb.OleDbParameter("@tmpWidID", CInt(txtID.Text)))
            .Add(New OleDb.OleDbParameter("@tmpWidRegDAte", dtRegDAte.Value.Date))
            .Add(New OleDb.OleDbParameter("@tmpWidAppName1", txtAppName1.Text))
            .Add(New OleDb.OleDbParameter("@tmpWidAppName2", txtAppName2.Text))
            .Add(New OleDb.OleDbParameter("@tmpWidPatiName1", txtPatiName1.Text))
            .Add(New OleDb.OleDbParameter("@tmpWidPatiName2", txtPatiName2.Text))
            .Add(New OleDb.OleDbParameter("@tmpWidAppAdhar1", txtAdhar1.Text))
            .Add(New OleDb.OleDbParameter("@tmpWidAppAdhar2", txtAdhar2.Text))
            .Add(New OleDb.OleDbParameter("@tmpWidVillage1", cmbPlace1.Text))
            .Add(New OleDb.OleDbParameter("@tmpWidVillage2", cmbPlace2.Text))
            .Add(New OleDb.OleDbParameter("@tmpWidGram1", varGram))
            .Add(New OleDb.OleDbParameter("@tmpWidGram2", varGP))
            .Add(New OleDb.OleDbParameter("@tmpWidTaluka1", varTaluka))
            .Add(New OleDb.OleDbParameter("@tmpWidTaluka2", varGPTaluka))
            .Add(New OleDb.OleDbParameter("@tmpWidDist1", varDistrict))
            .Add(New OleDb.OleDbParameter("@tmpWidDist2", varGPDistrict))
        End With
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' frmReport copies the columns by position into dsIndex.tblWidow (FillWidowCertificate), so they are
        ' listed in that table's order. The record printed is the one last picked in lstName.
        lblSql.Text = "Select ID,WidID,WidRegDAte,WidAppName1,WidAppName2,WidPatiName1,WidPatiName2,WidAppAdhar1,WidAppAdhar2,WidVillage1,WidVillage2,WidGram1,WidGram2,WidTaluka1,WidTaluka2,WidDist1,WidDist2,WidIsDeleted from tblWidow where ID=" & lblID.Text & ""
        ReportMode = "Widow"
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

    Private Sub SearchData()
        Panel1.Enabled = True
        Call ConnectToDatabase()
        Dim cmd As New OleDb.OleDbCommand("Select * from tblWidow where ID=" & lstID.Text & "", cnn)
        Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
        While reader.Read
            txtID.Text = reader("WidID").ToString
            dtRegDAte.Value = CDate(reader("WidRegDAte"))
            txtAppName1.Text = reader("WidAppName1").ToString
            txtAppName2.Text = reader("WidAppName2").ToString
            txtPatiName1.Text = reader("WidPatiName1").ToString
            txtPatiName2.Text = reader("WidPatiName2").ToString
            txtAdhar1.Text = reader("WidAppAdhar1").ToString
            txtAdhar2.Text = reader("WidAppAdhar2").ToString
            cmbPlace1.Text = reader("WidVillage1").ToString
            cmbPlace2.Text = reader("WidVillage2").ToString
            EditMode = True
            btnSave.Enabled = True
        End While
        reader.Close()
    End Sub

    Private Sub lstName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstName.SelectedIndexChanged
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
        If lstName.Text = "" Then
            Exit Sub
        End If
        If lstCode.Items.Count > 0 Then
            ' lblID is updated through the lstName handler that this assignment fires.
            lstName.SelectedIndex = lstCode.SelectedIndex
        End If
    End Sub
End Class
