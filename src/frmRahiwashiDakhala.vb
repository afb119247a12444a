''' <summary>
''' रहिवासी दाखला: entry, list and print, on the pattern of frmJanmachaDakhla. Rows are kept in tblRahiwashi;
''' Print hands frmReport the query in lblSql and ReportMode "Rahiwashi".
''' </summary>
Public Class frmRahiwashiDakhala
    ''' <summary>
    ''' False makes SaveData insert a new row. True makes it update the row whose id is selected in
    ''' lstID. SearchData sets it to True and btnNEw_Click sets it back to False.
    ''' </summary>
    Dim EditMode As Boolean = False
    Private Sub frmRahiwashiDakhala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbPlace1, "Village_Name", True)
        Call AddVillageToComboBox("Select * from tblVillageEnglish", cmbPlace2, "VillageName", False)
        ' The proposed certificate number is the current row count plus 100000.
        txtID.Text = CheckTotalRecords("Select * from tblRahiwashi", "tblRahiwashi") + 100000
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
        Dim str As String = "Select * from tblRahiwashi order by id asc"
        Call AddItemsToListBox(str, lstName, "RahiwashiAppName1")
        Call AddItemsToListBox(str, lstCode, "RahiwashiID")
        Call AddItemsToListBox(str, lstID, "id")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnNEw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEw.Click
        EditMode = False
        txtID.Text = CheckTotalRecords("Select * from tblRahiwashi", "tblRahiwashi") + 100000
        dtRegDAte.Value = Date.Now.Date
        ' This also moves cmbPlace2 through cmbPlace1_SelectedIndexChanged.
        cmbPlace1.SelectedIndex = 0
        txtAppName1.Text = ""
        txtAppName2.Text = ""
        txtAddress1.Text = ""
        txtAddress2.Text = ""
        txtAdhar1.Text = ""
        txtAdhar2.Text = ""
        btnSave.Enabled = True
        Panel1.Enabled = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call SaveData()
        ' The fixed fee of 20 is logged when a new certificate is saved, not when one is edited.
        Dim varCharge As Double = 20
        If EditMode = False Then Call AddDakhlaRegister("रहिवासी दाखला", txtAppName1.Text, dtRegDAte.Value.Date, txtID.Text, varCharge, cmbPlace1.Text, cmbPlace2.Text)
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
            str = "insert into tblRahiwashi(RahiwashiID,RahiwashiRegDAte,RahiwashiAppName1,RahiwashiAppName2,RahiwashiAddress1,RahiwashiAddress2,RahiwashiAppAdhar1,RahiwashiAppAdhar2,RahiwashiVillage1,RahiwashiVillage2)values(@tmpRahiwashiID,@tmpRahiwashiRegDAte,@tmpRahiwashiAppName1,@tmpRahiwashiAppName2,@tmpRahiwashiAddress1,@tmpRahiwashiAddress2,@tmpRahiwashiAppAdhar1,@tmpRahiwashiAppAdhar2,@tmpRahiwashiVillage1,@tmpRahiwashiVillage2)"
        Else
            str = "Update tblRahiwashi set RahiwashiID=@tmpRahiwashiID,RahiwashiRegDAte=@tmpRahiwashiRegDAte,RahiwashiAppName1=@tmpRahiwashiAppName1,RahiwashiAppName2=@tmpRahiwashiAppName2,RahiwashiAddress1=@tmpRahiwashiAddress1,RahiwashiAddress2=@tmpRahiwashiAddress2,RahiwashiAppAdhar1=@tmpRahiwashiAppAdhar1,RahiwashiAppAdhar2=@tmpRahiwashiAppAdhar2,RahiwashiVillage1=@tmpRahiwashiVillage1,RahiwashiVillage2=@tmpRahiwashiVillage2 where ID=" & CInt(lstID.Text) & ""
        End If
        Call ConnectToDatabase()
        Dim cmd As New OleDb.OleDbCommand(str, cnn)
        ' OLE DB binds parameters by position, so the insert and the update list their placeholders
        ' in the same order as these Add calls.
        With cmd.Parameters
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiID", CInt(txtID.Text)))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiRegDAte", dtRegDAte.Value.Date))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiAppName1", txtAppName1.Text))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiAppName2", txtAppName2.Text))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiAddress1", txtAddress1.Text))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiAddress2", txtAddress2.Text))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiAppAdhar1", txtAdhar1.Text))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiAppAdhar2", txtAdhar2.Text))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiVillage1", cmbPlace1.Text))
            .Add(New OleDb.OleDbParameter("@tmpRahiwashiVillage2", cmbPlace2.Text))
        End With
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' frmReport copies the columns by position into dsIndex.tblRahiwashi, so they are
        ' listed in that table's order. The record printed is the one last picked in lstName.
        lblSql.Text = "Select ID,RahiwashiID,RahiwashiRegDAte,RahiwashiAppName1,RahiwashiAppName2,RahiwashiAddress1,RahiwashiAddress2,RahiwashiAppAdhar1,RahiwashiAppAdhar2,RahiwashiVillage1,RahiwashiVillage2 from tblRahiwashi where ID=" & lblID.Text & ""
        ReportMode = "Rahiwashi"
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
        Dim cmd As New OleDb.OleDbCommand("Select * from tblRahiwashi where ID=" & lstID.Text & "", cnn)
        Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
        While reader.Read
            txtID.Text = reader("RahiwashiID").ToString
            dtRegDAte.Value = CDate(reader("RahiwashiRegDAte"))
            txtAppName1.Text = reader("RahiwashiAppName1").ToString
            txtAppName2.Text = reader("RahiwashiAppName2").ToString
            txtAddress1.Text = reader("RahiwashiAddress1").ToString
            txtAddress2.Text = reader("RahiwashiAddress2").ToString
            txtAdhar1.Text = reader("RahiwashiAppAdhar1").ToString
            txtAdhar2.Text = reader("RahiwashiAppAdhar2").ToString
            cmbPlace1.Text = reader("RahiwashiVillage1").ToString
            cmbPlace2.Text = reader("RahiwashiVillage2").ToString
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
