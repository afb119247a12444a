' Shows the tax totals of one village in a grid and opens the summary report in four layouts. On
' load and as the district, taluka and gram combo boxes change, each selection is stored in a
' shared variable and the next list is refilled from it, ending with the village list. The search
' button queries the chosen village's tax columns through AttachDataGridWithParameter, renames the
' grid headers and sums the total-tax column into txtTotal. Each print button sets lblPrintSize
' and the shared ReportMode, then shows frmReport docked inside the MDI parent, and each image
' button calls the handler of its matching text button.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class frmRepGoshwara

    Private Sub frmRepGoshwara_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An exception here is only shown in a message box, and the load goes on to fill the
        ' village list.
        Try
            varGram = varGram
            VarTaluka = VarTaluka
            VarDist = VarDist
            txtSun1.Text = frmSplash.txtSun1.Text
            txtSun2.Text = frmSplash.txtSun2.Text
            lblPrintSize.Text = 0
        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
        ' The first fill uses whatever gram the shared varGram already holds, so the village list
        ' is ready before any combo box is touched.
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram order by Village_ID asc", cmbVillage, "Village_Name", True)
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If
        ' DropDownList lets the user only pick a listed village, so cmbVillage.Text, used later as
        ' the query parameter, always matches a loaded name or is empty.
        cmbVillage.DropDownStyle = ComboBoxStyle.DropDownList

    End Sub

    Private Sub cmbDistrict_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDistrict.SelectedIndexChanged
        ' The taluka list is emptied before it is refilled for the newly chosen district.
        cmbTaluka.Items.Clear()
        VarDist = cmbDistrict.Text
        AddItemsToComboBox("Select * from tblTalukaMaster where Taluka_District=@VarDist", cmbTaluka, "Taluka_Name")

    End Sub

    Private Sub cmbTaluka_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTaluka.SelectedIndexChanged
        VarTaluka = cmbTaluka.Text
        VarDist = cmbDistrict.Text
        ' VarTaluka and VarDist are both set first because the gram query filters on the pair.
        AddGramToComboBox("Select * from tblGram where (Gram_Taluka=@VarTaluka and Gram_District=@varDist)", cmbGram, "Gram_Name")

    End Sub

    Private Sub cmbGram_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGram.SelectedIndexChanged
        varGram = cmbGram.Text
        VarTaluka = cmbTaluka.Text
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim strSQL1 As String = ""
        Dim strSQL As String = ""
        tmpTaluka = frmSplash.lblTaluka.Text
        tmpGram = frmSplash.lblGram.Text

        ' The village name typed into the query comes only from this combo box.
        tmpVillage = cmbVillage.Text


        strSQL1 = "Select App_SrNo,App_PropertyNo,App_17_Total1,App_18_Total1,App_19_total1,App_20_total1,App_20_total1_1,App_SafaiKarEkun,App_21_total1 from tblApplicationNew where App_Village=@tmpVillage order by app_SrNo asc"

        ' The query text is shown on the form as it stands, with the placeholder unfilled.
        lblSqlQuery.Text = strSQL1


        strSQL = "Select * from tblApplicationNew where app_Village=@tmpVillage order by App_SrNo asc"
        ' The grid columns are created by this fill, so the header renames below must come after
        ' it.
        AttachDataGridWithParameter(dg1, strSQL1, "tblApplication")
        dg1.Columns("App_SrNo").HeaderText = "अ.क्र."
        dg1.Columns("App_PropertyNo").HeaderText = "मा.क्र."
        dg1.Columns("App_17_Total1").HeaderText = "घर कर"
        dg1.Columns("App_18_Total1").HeaderText = "दिवा कर"
        dg1.Columns("App_19_total1").HeaderText = "आ. कर"
        dg1.Columns("App_20_total1").HeaderText = "सां.पाणी कर"
        dg1.Columns("App_20_total1_1").HeaderText = "वि.पाणी कर"
        dg1.Columns("App_SafaiKarEkun").HeaderText = "सफाई कर"
        dg1.Columns("App_21_Total1").HeaderText = "एकूण कर"
        Dim Total As Double = 0
        For Each row As DataGridViewRow In dg1.Rows
            ' Index 8 is App_21_total1, the total tax, by its place in strSQL1's select list.
            ' Reordering those columns changes what gets summed. Example: three rows of 100,
            ' 0 and 250 give 350.
            Total += row.Cells(8).Value
        Next
        ' The Double sum is turned into text for the text box, e.g. 350 is shown as "350".
        txtTotal.Text = Total
        ' Fill spreads the nine columns across the grid's width after binding.
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Function GetAllFigers(ByVal Criteria As String, ByVal village As String, ByVal Grampanchyat As String, ByVal itemsCount As Integer) As Integer
        Dim TotalMercs As Integer = 0

        Dim maryada1 As Integer = 0
        Dim maryada2 As Integer = 0
        Dim maryada3 As Integer = 0
        Dim totalMaryada As Integer = 0
        Dim countRecords As Integer = 0
        ' Quotes in each value are doubled so a name such as O'Neil stays one literal in the
        ' string-built SQL.
        maryada1 = CalcAmt("Select * from tblApplication where App_ConstructionType1='" & Replace(Criteria, "'", "''") & "' and App_Village='" & Replace(village, "'", "''") & "' and app_Gram='" & Replace(Grampanchyat, "'", "''") & "' from tblApplication", "tblApplication") - 1
        maryada2 = CalcAmt("Select * from tblApplication where App_ConstructionType2='" & Replace(Criteria, "'", "''") & "' and App_Village='" & Replace(village, "'", "''") & "' and app_Gram='" & Replace(Grampanchyat, "'", "''") & "' from tblApplication", "tblApplication") - 1
        maryada3 = CalcAmt("Select * from tblApplication where App_ConstructionType3='" & Replace(Criteria, "'", "''") & "' and App_Village='" & Replace(village, "'", "''") & "' and app_Gram='" & Replace(Grampanchyat, "'", "''") & "' from tblApplication", "tblApplication") - 1
        ' totalMaryada is replaced just below by a 0 or 1 flag. With CalcAmt results of 1, 1 and 1
        ' the three values are 0 and the flag is 0. A result of 3 in any query gives 2, and the
        ' flag is 1.
        totalMaryada = maryada1 + maryada2 + maryada3
        If maryada1 = 0 And maryada2 = 0 And maryada3 = 0 Then
            totalMaryada = 0
        Else
            totalMaryada = 1
        End If
        TotalMercs = totalMaryada
        Return TotalMercs

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint1.Click
        lblPrintSize.Text = 0
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

        ' ReportMode is assigned before Show, so it is already set when the report form opens.
        ' "Goshwara" goes with lblPrintSize 0 here.
        ReportMode = "Goshwara"
        frmReport.Show()


    End Sub

    Private Sub txtSun1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSun1.Enter

    End Sub

    Private Sub txtSun1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSun1.GotFocus
        txtSun1.SelectAll()
    End Sub

    Private Sub txtSun1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSun1.KeyPress
        If e.KeyChar = Chr(13) Then
            txtSun2.Focus()
            txtSun2.SelectAll()
        End If
    End Sub

    Private Sub txtSun1_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtSun1.MaskInputRejected

    End Sub

    Private Sub txtSun2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSun2.GotFocus
        txtSun2.SelectAll()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This is the only print path that sets lblPrintSize to 1, and it uses the same "Goshwara"
        ' mode as btnPrint1.
        lblPrintSize.Text = 1

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

        ReportMode = "Goshwara"
        frmReport.Show()
    End Sub

    ''' <summary>
    ''' Fills a grid from SqlString and binds it. The same three parameter values are added every
    ''' time, whatever placeholders the query holds.
    ''' </summary>
    Sub AttachDataGridWithParameter(ByVal DataGrid As DataGridView, ByVal SqlString As String, ByVal tableName As String)
        Dim StrGram As String = DecodeString(varGram)
        Dim StrTaluka As String = DecodeString(VarTaluka)

        ConnectToDatabase()
        Dim objcmd As New OleDbCommand(SqlString, cnn)
        ' The adapter builds its own select command from the text, so the parameters must go on
        ' objadp.SelectCommand and not on objcmd.
        Dim objadp As New OleDbDataAdapter(objcmd.CommandText, cnn)
        ' OleDb binds parameters by position, not by name. The village value, added first, fills
        ' the single placeholder in the search query.
        With objadp.SelectCommand.Parameters
            .Add(New OleDbParameter("@tmpVillage", cmbVillage.Text))
            .Add(New OleDbParameter("@tmpGram", StrGram))
            .Add(New OleDbParameter("@tmpTaluka", StrTaluka))

        End With

        Dim ds As New DataSet("ds")
        objadp.Fill(ds, tableName)
        Dim bs As New BindingSource
        bs.DataSource = New BindingSource(ds, tableName)
        ' The grid is bound to the inner BindingSource over the named table. Its columns take the
        ' table's column names, which btnSearch relies on.
        DataGrid.DataSource = bs.DataSource

    End Sub

    Private Sub btnPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint2.Click
        lblPrintSize.Text = 0

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

        ' Same docking steps as btnPrint1, but with mode "Goshwara1".
        ReportMode = "Goshwara1"
        frmReport.Show()
    End Sub

    Private Sub btnShowImg_Click(sender As System.Object, e As System.EventArgs) Handles btnShowImg.Click
        ' Delegates so that the image button and btnSearch run the same search.
        btnSearch_Click(sender, e)
    End Sub

    Private Sub btnPrakar1Img_Click(sender As System.Object, e As System.EventArgs) Handles btnPrakar1Img.Click
        Button1_Click(sender, e)
    End Sub

    Private Sub btnPrakar2Img_Click(sender As System.Object, e As System.EventArgs) Handles btnPrakar2Img.Click
        btnPrint2_Click(sender, e)
    End Sub

    Private Sub btnCloseImg_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseImg.Click
        Button2_Click(sender, e)
    End Sub

    Private Sub btnPrakar1VisheshImg_Click(sender As System.Object, e As System.EventArgs) Handles btnPrakar1VisheshImg.Click
        lblPrintSize.Text = 0

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

        ' The two "Vishesh" handlers repeat the print setup with lblPrintSize 0 and differ only in
        ' the mode string.
        ReportMode = "GoshwaraVishesh"
        frmReport.Show()
    End Sub

    Private Sub btnPrakar2VisheshImg_Click(sender As System.Object, e As System.EventArgs) Handles btnPrakar2VisheshImg.Click
        lblPrintSize.Text = 0

        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

        ReportMode = "Goshwara1Vishesh"
        frmReport.Show()
    End Sub
End Class
