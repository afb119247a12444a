' Sets up the form on load and keeps its cascading location combo boxes in step. The load handler
' copies district, taluka, gram and sun values from frmSplash and fills the village, cmbSal and
' cmbSalAdd lists. It also sizes the grid and disables print and panel controls. The selection
' handlers run a chain: district fills taluka, taluka fills gram, gram fills village, and village
' rebuilds the cmbSal list. The queries read shared variables (VarDist, VarTaluka, varGram)
' through parameters, so each handler assigns them before it runs its query.
Imports System.Data.OleDb
Imports ClosedXML.Excel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    Private Sub frmNamuna9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbWaterConnection.Enabled = False
        cbThakit.Checked = False
        cbChalu.Checked = False
        cbEkun.Checked = False

        CBGross.Checked = False

        ' Only three of the four flag combinations are handled; when ISLoggedOTP is True and
        ' ISOTPLogin is False, BTNUPDATE keeps whatever state it already had.
        If ISLoggedOTP = True And ISOTPLogin = True Then
            BTNUPDATE.Enabled = True
        ElseIf ISLoggedOTP = False And ISOTPLogin = True Then
            BTNUPDATE.Enabled = False
        ElseIf ISLoggedOTP = False And ISOTPLogin = False Then
            BTNUPDATE.Enabled = True
        End If

        TmpNamuna9DandRate = 0.0
        pnlSearch.Visible = False
        btnPrint.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False

        btnPrint9k.Enabled = False
        Button4.Enabled = False

        cmbDistrict.Text = frmSplash.lblDistrict.Text
        cmbTaluka.Text = frmSplash.lblTaluka.Text
        cmbGram.Text = frmSplash.lblGram.Text

        txtSun1.Text = frmSplash.txtSun1.Text
        txtSun2.Text = frmSplash.txtSun2.Text

        ' The query's @VarGram parameter reads varGram, so varGram must be assigned before the
        ' village list is loaded.
        varGram = EncodeString(cmbGram.Text.ToString)
        VarTaluka = EncodeString(cmbTaluka.Text.ToString)
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram order by Village_ID asc", cmbVillage, "Village_Name", True)

        ' TextBox1 is filled with the Rate_Penalty value from the tblRate row whose id is 1.
        TextBox1.Text = CheckFieldData("tblRate", "Rate_Penalty", " where id=1")


        ' Setting the first village can raise cmbVillage_SelectedIndexChanged, which fills cmbSal;
        ' the lines below then clear cmbSal again.
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If

        If cmbSal.Items.Count > 0 Then
            cmbSal.Items.Clear()
        End If
        pnlPrintSetting.Hide()
        pnlPrintSetting.Size = New Size(754, 548)

        cmbSal.Items.Clear()
        cmbSalAdd.Items.Clear()

        For i = 0 To frmSplash.ComboBox1.Items.Count - 1
            cmbSalAdd.Items.Add(frmSplash.ComboBox1.Items(i))
        Next


        cmbN9Gao.Items.Clear()
        cmbDelVillage.Items.Clear()
        ' cmbN9Gao and cmbDelVillage only copy the village list as it is at load; the later gram
        ' handler does not refresh them.
        For i = 0 To cmbVillage.Items.Count - 1
            cmbN9Gao.Items.Add(cmbVillage.Items(i))
            cmbDelVillage.Items.Add(cmbVillage.Items(i))
        Next

        pnlNamuna9.Visible = False

        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If

        ' cmbSal was cleared after the village was first chosen, and setting SelectedIndex to the
        ' same value raises no event, so the list is rebuilt here directly.
        AddPreparedNamuna9Sal1()
        If cmbSal.Items.Count <> 0 Then
            cmbSal.SelectedIndex = 0
        End If

        ' The grid must already have at least 29 columns (indices 0 to 28). Columns 0 and 20–22
        ' are hidden, 1–3 are read-only, and 4–28 get a narrow bold style.
        With dg1
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns.Item(0).Visible = False
            .Columns.Item(20).Visible = False
            .Columns.Item(21).Visible = False
            .Columns.Item(22).Visible = False
            .Columns(1).Width = 40
            .Columns(2).Width = 50
            .Columns(3).Width = 140
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(3).DefaultCellStyle.Font = New Font("Arial Unicode MS", 10, FontStyle.Regular)
            For j = 4 To 28
                .Columns(j).Width = 40
                .Columns(j).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
            Next
        End With

        ' The panel is disabled and cut to a 26-pixel strip, so only its top edge shows until
        ' other code changes it.
        pnlVasuli.Enabled = False
        pnlVasuli.Height = 26
        cbCheckAllRows.Visible = False
        CheckBox1.Visible = False
    End Sub

    Private Sub cmbTaluka_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTaluka.SelectedIndexChanged
        VarTaluka = cmbTaluka.Text
        VarDist = cmbDistrict.Text
        AddGramToComboBox("Select * from tblGram where (Gram_Taluka=@VarTaluka and Gram_District=@varDist)", cmbGram, "Gram_Name")


    End Sub

    Private Sub cmbDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDistrict.SelectedIndexChanged
        VarDist = cmbDistrict.Text
        AddItemsToComboBox("Select * from tblTalukaMaster where Taluka_District=@VarDist", cmbTaluka, "Taluka_Name")
    End Sub

    ''' <summary>
    ''' This village query has no ORDER BY, unlike the one at load, so the row order after a gram
    ''' change may differ from the order at load.
    ''' </summary>
    Private Sub cmbGram_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGram.SelectedIndexChanged
        varGram = EncodeString(cmbGram.Text.ToString)
        VarTaluka = cmbTaluka.Text
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)
    End Sub

    Private Sub cmbVillage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVillage.SelectedIndexChanged
        AddPreparedNamuna9Sal1()
    End Sub

End Class
