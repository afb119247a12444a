Imports System.Data.OleDb

Public Class frmIndexchart1
    ''' <summary>
    ''' Fills the district list when the form loads and starts the District → Taluka → Gram →
    ''' Village cascade that the later handlers continue.
    ''' </summary>
    Private Sub frmRepIndex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MODULE1.AddItemsToComboBox("Select * from tblDistrictMaster", cmbDistrict, "District_Name")
    End Sub

    Private Sub cmbDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDistrict.SelectedIndexChanged
        ' The taluka list is cleared first so that talukas from a previously chosen district do
        ' not pile up with the new ones.
        cmbTaluka.Items.Clear()

        ' The shared VarDist is set before the call, so it already holds the current district when
        ' the query naming @VarDist runs.
        MODULE1.VarDist = cmbDistrict.Text
        MODULE1.AddItemsToComboBox("Select * from tblTalukaMaster where Taluka_District=@VarDist", cmbTaluka, "Taluka_Name")


    End Sub


    Private Sub cmbTaluka_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTaluka.SelectedIndexChanged

        ' Both taluka and district are copied into the shared variables here, because the gram
        ' query filters on both values.
        MODULE1.VarTaluka = cmbTaluka.Text
        MODULE1.VarDist = cmbDistrict.Text
        MODULE1.AddGramToComboBox("Select * from tblGram where (Gram_Taluka=@VarTaluka and Gram_District=@varDist)", cmbGram, "Gram_Name")

    End Sub

    Private Sub cmbGram_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGram.SelectedIndexChanged
        ' The gram is stored before the village query that names @VarGram is run.
        MODULE1.varGram = cmbGram.Text
        MODULE1.VarTaluka = cmbTaluka.Text
        MODULE1.AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Dim qry As String = ""
        ' Replace doubles each apostrophe so typed values stay inside the SQL literal, for example
        ' O'Neil becomes O''Neil. A row matches only when gram, taluka, App_Sun1 and App_Sun2 are
        ' all exactly equal, so an empty box matches only an empty field.
        qry = "Select App_SrNo,App_PropertyNo,App_ConstructionType1,App_Name,App_21 from tblApplicationNew where " &
        "((App_Gram='" & Replace(cmbGram.Text, "'", "''") & "' and App_Taluka='" & Replace(cmbTaluka.Text, "'", "''") & "') and (App_Sun1='" & Replace(txtSun1.Text, "'", "''") & "' and App_Sun2='" & Replace(txtSun2.Text, "'", "''") & "')" &
 ") order by id asc"

        lblSqlQuery.Text = qry
        MODULE1.AttachDataGrid(dg1, qry, "tblApplicationNew")
        ' Header indexes 0 to 4 follow the order of the five columns in the SELECT list above, so
        ' changing that list means updating these lines too.
        dg1.Columns(0).HeaderText = "v-dz-"
        dg1.Columns(1).HeaderText = "ekyeRrk dzeakd"
        dg1.Columns(2).HeaderText = "ekyeRrsps o.kZu"
        dg1.Columns(3).HeaderText = "ekyeRrk /kkjdkps uko"
        dg1.Columns(4).HeaderText = ",dq.k dj #i;s"

        ' The total comes from the same query text as the grid, summed over App_21, so it covers
        ' the same rows.
        txtTotal.Text = MODULE1.CalcAmt(qry, "App_21")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns 1 if any of the three adjusted counts is nonzero and 0 only if all three are zero.
    ''' Each lookup tests a different construction-type column against Criteria, within the same
    ''' village and gram.
    ''' </summary>
    Private Function GetAllFigers(Criteria As String, village As String, Grampanchyat As String, itemsCount As Integer) As Integer
        Dim ItemCount As Integer = 0
        Dim totalNumber As Integer = 0
        Dim construction1 As Integer = 0
        Dim construction2 As Integer = 0
        Dim construction3 As Integer = 0

        ' One is subtracted from each CalcAmt result. If all three calls return 1, every count
        ' becomes 0 and the function returns 0.
        construction1 = CalcAmt("Select * from tblApplication where App_ConstructionType1='" & Replace(Criteria, "'", "''") & "' and App_Village='" & Replace(village, "'", "''") & "' and app_Gram='" & Replace(Grampanchyat, "'", "''") & "' from tblApplication", "tblApplication") - 1
        construction2 = CalcAmt("Select * from tblApplication where App_ConstructionType2='" & Replace(Criteria, "'", "''") & "' and App_Village='" & Replace(village, "'", "''") & "' and app_Gram='" & Replace(Grampanchyat, "'", "''") & "' from tblApplication", "tblApplication") - 1
        construction3 = CalcAmt("Select * from tblApplication where App_ConstructionType3='" & Replace(Criteria, "'", "''") & "' and App_Village='" & Replace(village, "'", "''") & "' and app_Gram='" & Replace(Grampanchyat, "'", "''") & "' from tblApplication", "tblApplication") - 1
        totalNumber = construction1 + construction2 + construction3
        If (construction1 = 0 And construction2 = 0 And construction3 = 0) Then
            ItemCount = 0
        Else
            ItemCount = 1


        End If
        GetAllFigers = ItemCount
    End Function


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The report is shown as a borderless MDI child that fills its parent.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False

        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ' ReportMode is set before Show, so it already holds "Index" when the report form loads.
        ReportMode = "Index"
        frmReport.Show()


    End Sub

    Private Sub txtSun1_Enter(sender As Object, e As EventArgs) Handles txtSun1.Enter

    End Sub

    Private Sub txtSun1_GotFocus(sender As Object, e As EventArgs) Handles txtSun1.GotFocus
        ' Selecting all the text on focus lets a new entry overwrite the old value.
        txtSun1.SelectAll()

    End Sub


    Private Sub txtSun1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSun1.KeyPress
        ' Enter (character 13) moves focus to txtSun2 and selects its text, so both fields can be
        ' filled from the keyboard alone.
        If e.KeyChar = ChrW(13) Then
            txtSun2.Focus()
            txtSun2.SelectAll()
        End If
    End Sub

    Private Sub txtSun1_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles txtSun1.MaskInputRejected

    End Sub

    Private Sub txtSun2_GotFocus(sender As Object, e As EventArgs) Handles txtSun2.GotFocus
        txtSun2.SelectAll()

    End Sub
End Class
