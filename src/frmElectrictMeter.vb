''' <summary>
''' ना हरकत प्रमाणपत्र: entry, list and print, on the pattern of frmJanmachaDakhla. Rows are kept in tblElectrict;
''' Print hands frmReport the query in lblSql and ReportMode "Electrict".
''' </summary>
Public Class frmElectrictMeter
    ''' <summary>
    ''' False makes SaveData insert a new row. True makes it update the row whose id is selected in
    ''' lstID. SearchData sets it to True and btnNEw_Click sets it back to False.
    ''' </summary>
    Dim EditMode As Boolean = False
    Private Sub frmElectrictMeter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbPlace1, "Village_Name", True)
        Call AddVillageToComboBox("Select * from tblVillageEnglish", cmbPlace2, "VillageName", False)
        ' The proposed certificate number is the current row count plus 100000.
        txtID.Text = CheckTotalRecords("Select * from tblElectrict", "tblElectrict") + 100000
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
        Dim str As String = "Select * from tblElectrict order by id asc"
        Call AddItemsToListBox(str, lstName, "ElectrictAppName1")
        Call AddItemsToListBox(str, lstCode, "ElectrictID")
        Call AddItemsToListBox(str, lstID, "id")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnNEw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEw.Click
        EditMode = False
        txtID.Text = CheckTotalRecords("Select * from tblElectrict", "tblElectrict") + 100000
        dtRegDAte.Value = Date.Now.Date
        ' This also moves cmbPlace2 through cmbPlace1_SelectedIndexChanged.
        cmbPlace1.SelectedIndex = 0
        txtAppName1.Text = ""
        txtAppName2.Text = ""
        txtPropertyNo.Text = ""
        txtAdhar1.Text = ""
        txtAdhar2.Text = ""
        btnSave.Enabled = True
        Panel1.Enabled = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call SaveData()
        ' The fixed fee of 20 is logged when a new certificate is saved, not when one is edited.
        Dim varCharge As Double = 20
        If EditMode = False Then Call AddDakhlaRegister("ना हरकत प्रमाणपत्र", txtAppName1.Text, dtRegDAte.Value.Date, txtID.Text, varCharge, cmbPlace1.Text, cmbPlace2.Text)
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
        If EditMode = False Then
            str = "insert into tblElectrict(ElectrictID,ElectrictRegDAte,ElectrictAppName1,ElectrictAppName2,ElectrictPropertyNo,ElectrictAppAdhar1,ElectrictAppAdhar2,ElectrictVillage1,ElectrictVillage2)values(@tmpElectrictID,@tmpElectrictRegDAte,@tmpElectrictAppName1,@tmpElectrictAppName2,@tmpElectrictPropertyNo,@tmpElectrictAppAdhar1,@tmpElectrictAppAdhar2,@tmpElectrictVillage1,@tmpElectrictVillage2)"
        Else
            str = "Update tblElectrict set ElectrictID=@tmpElectrictID,ElectrictRegDAte=@tmpElectrictRegDAte,ElectrictAppName1=@tmpElectrictAppName1,ElectrictAppName2=@tmpElectrictAppName2,ElectrictPropertyNo=@tmpElectrictPropertyNo,ElectrictAppAdhar1=@tmpElectrictAppAdhar1,ElectrictAppAdhar2=@tmpElectrictAppAdhar2,ElectrictVillage1=@tmpElectrictVillage1,ElectrictVillage2=@tmpElectrictVillage2 where ID=" & CInt(lstID.Text) & ""
        End If
        Call ConnectToDatabase()
        Dim cmd As New OleDb.OleDbCommand(str, cnn)
        ' OLE DB binds parameters by position, so the insert and the update list their placeholders
        ' in the same order as these Add calls.
        With cmd.Parameters
            .Add(New OleDb.OleDbParameter("@tmpElectrictID", CInt(txtID.Text)))
            .Add(New OleDb.OleDbParameter("@tmpElectrictRegDAte", dtRegDAte.Value.Date))
            .Add(New OleDb.OleDbParameter("@tmpElectrictAppName1", txtAppName1.Text))
            .Add(New OleDb.OleDbParameter("@tmpElectrictAppName2", txtAppName2.Text))
            .Add(New OleDb.OleDbParameter("@tmpElectrictPropertyNo", txtPropertyNo.Text))
            .Add(New OleDb.OleDbParameter("@tmpElectrictAppAdhar1", txtAdhar1.Text))
            .Add(New OleDb.OleDbParameter("@tmpElectrictAppAdhar2", txtAdhar2.Text))
            .Add(New OleDb.OleDbParameter("@tmpElectrictVillage1", cmbPlace1.Text))
            .Add(New OleDb.OleDbParameter("@tmpElectrictVillage2", cmbPlace2.Text))
        End With
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' frmReport copies the columns by position into dsIndex.tblElectrict, so they are
        ' listed in that table's order. The record printed is the one last picked in lstName.
        lblSql.Text = "Select ID,ElectrictID,ElectrictRegDAte,ElectrictAppName1,ElectrictAppName2,ElectrictPropertyNo,ElectrictAppAdhar1,ElectrictAppAdhar2,ElectrictVillage1,ElectrictVillage2 from tblElectrict where ID=" & lblID.Text & ""
        ReportMode = "Electrict"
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
        Dim cmd As New OleDb.OleDbCommand("Select * from tblElectrict where ID=" & lstID.Text & "", cnn)
        Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
        While reader.Read
            txtID.Text = reader("ElectrictID").ToString
            dtRegDAte.Value = CDate(reader("ElectrictRegDAte"))
            txtAppName1.Text = reader("ElectrictAppName1").ToString
            txtAppName2.Text = reader("ElectrictAppName2").ToString
            txtPropertyNo.Text = reader("ElectrictPropertyNo").ToString
            txtAdhar1.Text = reader("ElectrictAppAdhar1").ToString
            txtAdhar2.Text = reader("ElectrictAppAdhar2").ToString
            cmbPlace1.Text = reader("ElectrictVillage1").ToString
            cmbPlace2.Text = reader("ElectrictVillage2").ToString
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
