''' <summary>
''' Lists the properties of one village with their gross tax, shows the total and prints the list.
''' Load fills cmbVillage with the gram's villages in Village_ID order and picks the first. Search
''' builds one query, keeps its text in lblSqlQuery, binds it to dg1 and totals it. Print runs the
''' search again, then opens frmReport with ReportMode "Index".
''' </summary>
Public Class frmRepIndexNew

    Private Sub frmRepIndexNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram order by Village_ID asc", cmbVillage, "Village_Name", True)
        ' With no villages nothing is selected, so a search would query an empty village name.
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim qry As String = ""
        ' The village is written into the text, so frmReport can run the same query unchanged.
        qry = "Select App_SrNo,App_Village,App_PropertyNo,App_ConstructionType1,App_Name,App_TotalGrossTax from tblApplicationNew where App_Village='" & Replace(cmbVillage.Text, "'", "''") & "' order by App_SrNo asc"
        lblSqlQuery.Text = qry

        AttachDataGrid(dg1, qry, "tblApplicationNew")
        ' Headers are set by position and follow the six columns of the select in order. Adding or
        ' moving a column means changing these lines too.
        dg1.Columns(0).HeaderText = "v-dz-"
        dg1.Columns(1).HeaderText = "xko@eksgYyk"
        dg1.Columns(2).HeaderText = "ekyeRrk dzeakd"
        dg1.Columns(3).HeaderText = "ekyeRrsps o.kZu"
        dg1.Columns(4).HeaderText = "ekyeRrk /kkjdkps uko"
        dg1.Columns(5).HeaderText = ",dq.k dj #i;s"

        ' CalcAmt runs the same query text, so the total covers exactly the rows shown in dg1.
        txtTotal.Text = CalcAmt(qry, "App_TotalGrossTax")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The list is rebuilt first, so the report always shows the village now picked.
        btnSearch_Click(sender, e)
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ReportMode = "Index"
        frmReport.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
