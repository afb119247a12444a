''' <summary>
''' The certificates that keep one applicant's name, Aadhaar number and village (शौचालय, थकबाकी
''' नसल्याचा, निराधार, चांगल्या वर्तणुकीचा, हयातीचा, बेरोजगाराचा, दारिद्र्य रेषेखालील): entry, list and print,
''' on the pattern of frmJanmachaDakhla. Each certificate is a form of its own that names its table,
''' its columns' prefix, its caption and the ReportMode its Print hands frmReport with the query in
''' lblSql.
''' </summary>
Public Class frmPersonDakhla
    Private ReadOnly TableName As String
    Private ReadOnly Prefix As String
    Private ReadOnly DakhlaName As String
    Private ReadOnly PrintMode As String

    ''' <summary>
    ''' False makes SaveData insert a new row. True makes it update the row whose id is selected in
    ''' lstID. SearchData sets it to True and btnNEw_Click sets it back to False.
    ''' </summary>
    Dim EditMode As Boolean = False

    Protected Sub New(ByVal tableName As String, ByVal prefix As String, ByVal dakhlaName As String, ByVal printMode As String)
        InitializeComponent()
        Me.TableName = tableName
        Me.Prefix = prefix
        Me.DakhlaName = dakhlaName
        Me.PrintMode = printMode
        Label1.Text = dakhlaName
        Me.Text = dakhlaName
    End Sub

    ''' <summary>The columns in the order of the typed table the report copies them into.</summary>
    Private Function Columns() As String()
        Return {Prefix & "ID", Prefix & "RegDAte", Prefix & "AppName1", Prefix & "AppName2", Prefix & "AppAdhar1", Prefix & "AppAdhar2", Prefix & "Village1", Prefix & "Village2"}
    End Function

    Private Sub frmPersonDakhla_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbPlace1, "Village_Name", True)
        Call AddVillageToComboBox("Select * from tblVillageEnglish", cmbPlace2, "VillageName", False)
        ' The proposed certificate number is the current row count plus 100000.
        txtID.Text = CheckTotalRecords("Select * from " & TableName, TableName) + 100000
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
        Dim str As String = "Select * from " & TableName & " order by id asc"
        Call AddItemsToListBox(str, lstName, Prefix & "AppName1")
        Call AddItemsToListBox(str, lstCode, Prefix & "ID")
        Call AddItemsToListBox(str, lstID, "id")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnNEw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNEw.Click
        EditMode = False
        txtID.Text = CheckTotalRecords("Select * from " & TableName, TableName) + 100000
        dtRegDAte.Value = Date.Now.Date
        ' This also moves cmbPlace2 through cmbPlace1_SelectedIndexChanged.
        cmbPlace1.SelectedIndex = 0
        txtAppName1.Text = ""
        txtAppName2.Text = ""
        txtAdhar1.Text = ""
        txtAdhar2.Text = ""
        btnSave.Enabled = True
        Panel1.Enabled = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call SaveData()
        ' The fixed fee of 20 is logged when a new certificate is saved, not when one is edited.
        Dim varCharge As Double = 20
        If EditMode = False Then Call AddDakhlaRegister(DakhlaName, txtAppName1.Text, dtRegDAte.Value.Date, txtID.Text, varCharge, cmbPlace1.Text, cmbPlace2.Text)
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
        Dim cols As String() = Columns()
        Dim str As String
        If EditMode = False Then
            str = "insert into " & TableName & "(" & String.Join(",", cols) & ")values(" & String.Join(",", cols.Select(Function(c) "@tmp" & c)) & ")"
        Else
            str = "Update " & TableName & " set " & String.Join(",", cols.Select(Function(c) c & "=@tmp" & c)) & " where ID=" & CInt(lstID.Text) & ""
        End If
        Call ConnectToDatabase()
        Dim cmd As New OleDb.OleDbCommand(str, cnn)
        ' OLE DB binds parameters by position, so the insert and the update list their placeholders
        ' in the same order as these Add calls.
        With cmd.Parameters
            .Add(New OleDb.OleDbParameter("@tmp" & cols(0), CInt(txtID.Text)))
            .Add(New OleDb.OleDbParameter("@tmp" & cols(1), dtRegDAte.Value.Date))
            .Add(New OleDb.OleDbParameter("@tmp" & cols(2), txtAppName1.Text))
            .Add(New OleDb.OleDbParameter("@tmp" & cols(3), txtAppName2.Text))
            .Add(New OleDb.OleDbParameter("@tmp" & cols(4), txtAdhar1.Text))
            .Add(New OleDb.OleDbParameter("@tmp" & cols(5), txtAdhar2.Text))
            .Add(New OleDb.OleDbParameter("@tmp" & cols(6), cmbPlace1.Text))
            .Add(New OleDb.OleDbParameter("@tmp" & cols(7), cmbPlace2.Text))
        End With
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' frmReport copies the columns by position into its typed table (e.g. dsIndex.tblToilet in
        ' FillToiletDakhla), so they are listed in that table's order. The record printed is the one
        ' last picked in lstName.
        lblSql.Text = "Select ID," & String.Join(",", Columns()) & " from " & TableName & " where ID=" & lblID.Text & ""
        ReportMode = PrintMode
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
        Dim cmd As New OleDb.OleDbCommand("Select * from " & TableName & " where ID=" & lstID.Text & "", cnn)
        Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
        While reader.Read
            txtID.Text = reader(Prefix & "ID").ToString
            dtRegDAte.Value = CDate(reader(Prefix & "RegDAte"))
            txtAppName1.Text = reader(Prefix & "AppName1").ToString
            txtAppName2.Text = reader(Prefix & "AppName2").ToString
            txtAdhar1.Text = reader(Prefix & "AppAdhar1").ToString
            txtAdhar2.Text = reader(Prefix & "AppAdhar2").ToString
            cmbPlace1.Text = reader(Prefix & "Village1").ToString
            cmbPlace2.Text = reader(Prefix & "Village2").ToString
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
