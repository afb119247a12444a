Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System
Partial Public Class MDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read or changed by no code in this class; the timerBlink started in MDI_Load has no Tick
    ''' handler here.
    ''' </summary>
    Private blinking As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the rate chart inside this MDI window, docked to fill it with no border. Unlike most
    ''' of the other menu handlers, ControlBox is left at its designer value. The form is used
    ''' through its Visual Basic default instance, so repeated clicks reuse one instance while it is
    ''' open, and a fresh one is created after it has been closed and disposed.
    ''' </summary>
    Private Sub RATECHARTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RATECHARTToolStripMenuItem.Click
        frmRateMaster.MdiParent = Me
        frmRateMaster.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmRateMaster.Dock = DockStyle.Fill
        frmRateMaster.Show()

    End Sub

    ''' <summary>
    ''' Same docking pattern as the other full-screen children. ControlBox is turned off so the
    ''' borderless child cannot be minimised or closed from its own caption.
    ''' </summary>
    Private Sub APPLICATIONFORMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles APPLICATIONFORMToolStripMenuItem.Click
        FrmApplicationForm.MdiParent = Me
        FrmApplicationForm.ControlBox = False
        FrmApplicationForm.Dock = DockStyle.Fill
        FrmApplicationForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        FrmApplicationForm.Show()
    End Sub

    ''' <summary>
    ''' Each close of the main window runs BackupDB under a wait cursor. The End statement then
    ''' stops the whole process at once, so other open forms are torn down without their own closing
    ''' events.
    ''' </summary>
    Private Sub MDI_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Cursor = Cursors.WaitCursor
        BackupDB()
        Me.Cursor = Cursors.Arrow
        End
    End Sub
    ''' <summary>
    ''' Startup order: start the blink timer, clear IsAutoBackup, fill the village combo, read the
    ''' formula number from tblConfig row 1, set the Master menu from the OTP flags, then run the
    ''' database upgrade steps before the user can act.
    ''' </summary>
    Private Sub MDI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        timerBlink.Start()

        IsAutoBackup = False
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)
        FormulaNumber = CheckFieldData("tblConfig", "Setting_FormulaNumber", " where setting_ID=1")
        ' = binds tighter than And, so this reads as ISLoggedOTP And (ISOTPLogin = True). When OTP
        ' login is required but not done, Master is disabled; the other two listed cases enable
        ' it. ISLoggedOTP True with ISOTPLogin False matches no branch, so Enabled keeps its
        ' designer value.
        If ISLoggedOTP And ISOTPLogin = True Then
            MASTERToolStripMenuItem.Enabled = True
        ElseIf ISLoggedOTP = False And ISOTPLogin = True Then
            MASTERToolStripMenuItem.Enabled = False
        ElseIf ISLoggedOTP = False And ISOTPLogin = False Then
            MASTERToolStripMenuItem.Enabled = True
        End If

        ' Schema upgrade steps run on every load. The ones defined here test with CheckColumnExist
        ' first and call their adder only when the column is missing, so on an upgraded database
        ' they change nothing.
        UpdateLanguageSupportColumn()
        UpdateStartNumberColumn()
        UpdateNamuna9KDateColumn()
        UpdateSafaiKar()
        UpdateSafaiKarMaster()
        UpdateLatrinKar()
        UpdateLatrinKarMaster()
        UpdateSafaiAndLatrinKarIsFiledKar()
        UpdateAutoCalcTotal()
        UpdateMalmattaVarnanTIP()
        UpdateMalmattaVarnanTIPToTblApplicationNew()
        UpdateAdharNumber()
        UpdateIsDiwakar()
        UpdateImageColumn()
        UpdateKhaliJagaIndex()
        CheckImageFieldDataTypeAndChangeIT()
        UpdateWaterTax()
        UpdatePaniVisheshFiledsInVasuliTable()
        UpdatePavtiBookField()
        ChecktblSchemeMasterExists()
        AddFieldAndSetting_RoundNumber()
        AddCadImageIfNot()
        AddFixTax()

    End Sub
    ''' <summary>
    ''' Runs the C_ID ALTER TABLE through Create_Click. That method swallows errors from the ALTER
    ''' itself, so "Ok" is shown whether or not the column was added. A failure to open the
    ''' connection is not caught and stops before the message.
    ''' </summary>
    Private Sub TestConnectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestConnectionToolStripMenuItem.Click
        Create_Click(sender, e)
        MsgBox("Ok")

    End Sub


    Private Sub Report1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Report1ToolStripMenuItem.Click
        frmRep1.MdiParent = Me
        frmRep1.ControlBox = False
        frmRep1.Dock = DockStyle.Fill
        frmRep1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmRep1.Show()
    End Sub

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
    End Sub

    Private Sub TaxReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxReportToolStripMenuItem.Click
        frmRepTax.MdiParent = Me
        frmRepTax.ControlBox = False
        frmRepTax.Dock = DockStyle.Fill
        frmRepTax.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmRepTax.Show()
    End Sub

    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestToolStripMenuItem.Click
        frmReport.MdiParent = Me
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmReport.Show()
    End Sub
    ''' <summary>
    ''' Unlike the report children, this form is neither docked nor made borderless, so it keeps its
    ''' own size and frame inside the MDI area.
    ''' </summary>
    Private Sub SERIALIZEDATAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SERIALIZEDATAToolStripMenuItem.Click
        frmSerilizeData.MdiParent = Me
        frmSerilizeData.ControlBox = False
        frmSerilizeData.Show()
    End Sub

    Private Sub Report1ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Report1ToolStripMenuItem1.Click
        frmRepIndexNew.MdiParent = Me
        frmRepIndexNew.ControlBox = False
        frmRepIndexNew.Dock = DockStyle.Fill
        frmRepIndexNew.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmRepIndexNew.Show()
    End Sub

    Private Sub Report2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Report2ToolStripMenuItem.Click
        frmRepTaxNew.MdiParent = Me
        frmRepTaxNew.ControlBox = False
        frmRepTaxNew.Dock = DockStyle.Fill
        frmRepTaxNew.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmRepTaxNew.Show()
    End Sub

    Private Sub BurnCDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BurnCDToolStripMenuItem.Click
        frmburndata.MdiParent = Me
        frmburndata.ControlBox = False
        frmburndata.Dock = DockStyle.Fill
        frmburndata.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmburndata.Show()


    End Sub

    Private Sub APPLICATIONFORMNEWToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles APPLICATIONFORMNEWToolStripMenuItem.Click
        FrmApplicationFormNew.MdiParent = Me
        FrmApplicationFormNew.ControlBox = False
        FrmApplicationFormNew.Dock = DockStyle.Fill
        FrmApplicationFormNew.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        FrmApplicationFormNew.Show()
    End Sub

    Private Sub Namuna9ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Namuna9ToolStripMenuItem.Click
        frmNamuna9.MdiParent = Me
        frmNamuna9.ControlBox = False
        frmNamuna9.Dock = DockStyle.Fill
        frmNamuna9.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmNamuna9.Show()
    End Sub

    ''' <summary>
    ''' StartPosition is set twice to the same value; the help form keeps its border but has no
    ''' minimise or maximise box.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem1.Click
        frmHelp.MdiParent = Me
        frmHelp.MaximizeBox = False
        frmHelp.MinimizeBox = False
        frmHelp.StartPosition = FormStartPosition.CenterParent
        frmHelp.StartPosition = FormStartPosition.CenterParent
        frmHelp.Show()

    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click

        Dim decodedVillage As String = DecodeString(VarVillage)
        ' The selected village text is stored in the shared VarVillage before the SelectedIndex
        ' check. The Namuna 9 query below names @varVillage, and the Namuna 8 and 9K queries in
        ' dg1_CellContentClick name @VarVillage.
        VarVillage = cmbVillage.Text
        If cmbVillage.SelectedIndex = -1 Then
            Exit Sub
        Else
            ' Index 1 (Namuna 9) needs no row choice: the whole-village query and ReportMode are
            ' put in the shared SqlForDirect and ReportMode, and frmReport is shown at 75% zoom
            ' with print and export hidden. Any other index fills dg1 so one row can be picked in
            ' dg1_CellContentClick.
            If cmbNamunaType.SelectedIndex = 1 Then
                SqlForDirect = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax from tblApplicationNEw where App_Village=@varVillage order by App_SrNo asc"
                ReportMode = "Namuna9 D"
                frmReport.MdiParent = Me
                frmReport.Dock = DockStyle.Fill
                frmReport.CrystalReportViewer1.Zoom(75)
                frmReport.CrystalReportViewer1.ShowPrintButton = False
                frmReport.CrystalReportViewer1.ShowExportButton = False
                frmReport.Show()

            Else

                ' A selected entry can still have empty text, so this guards the grid fill
                ' separately from the SelectedIndex test above.
                If cmbVillage.Text = "" Then
                    Exit Sub
                End If

                Dim SqlString As String = ""
                ' The list is filtered by the decoded Gram and Taluka that
                ' AttachDataGridWithParameter binds. The village chosen in cmbVillage is not part
                ' of this filter.
                SqlString = "Select App_SrNo,App_name from tblApplicationNew where ((App_Gram=@tmpGram and App_Taluka=@tmpTaluka))"
                AttachDataGridWithParameter(dg1, SqlString, "tblApplication")

                dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                ' Column 0 holds the serial number in Arial. Column 1 holds the owner name, drawn
                ' in the Kruti Dev 016 font that the stored text is written for. Both columns are
                ' made read-only so a click only selects a row.
                dg1.Columns(0).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
                dg1.Columns(1).DefaultCellStyle.Font = New Font("Kruti Dev 016", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
                dg1.Columns(0).HeaderText = "dz-"
                dg1.Columns(1).HeaderText = "?kjekydkps uko"
                dg1.Columns(0).ReadOnly = True
                dg1.Columns(0).Width = 80
                dg1.Columns(1).ReadOnly = True
                ' The Integer row count is turned into text by implicit conversion.
                lblTotal.Text = dg1.Rows.Count
            End If
        End If
    End Sub
    Sub AttachDataGridWithParameter(ByVal DataGrid As DataGridView, ByVal SqlString As String, ByVal tableName As String)
        Dim varGram As String = DecodeString(EGramsevakPro.varGram)
        Dim VarTaluka As String = DecodeString(EGramsevakPro.VarTaluka)
        ' Prepares the shared cnn used by the adapter below. Fill opens a closed connection itself
        ' and leaves it closed again afterwards.
        ConnectToDatabase()

        Dim BSource As BindingSource
        Dim Ds As DataSet
        Dim Da As OleDbDataAdapter
        'Set Command object's properties
        Dim Cmd As New OleDbCommand(SqlString, cnn)

        ' Set adapters select command
        Da = New OleDbDataAdapter(Cmd.CommandText, cnn)

        ' The adapter was built from Cmd.CommandText, so it has its own SelectCommand. The
        ' parameters must go on that command; Cmd's collection is never used for the query.
        With Da.SelectCommand.Parameters
            .Add(New OleDbParameter("@tmpGram", varGram))
            .Add(New OleDbParameter("@tmpTaluka", VarTaluka))
        End With

        ' Create a new dataset
        Ds = New DataSet("ds")

        ' Fill dataset
        Da.Fill(Ds, tableName)
        ' Create new binding source
        BSource = New BindingSource
        ' The grid is bound to the inner BindingSource over the named DataTable. tableName only
        ' names the DataTable in the DataSet; it need not match the database table.
        BSource.DataSource = New BindingSource(Ds, tableName)

        ' Set datagrids datasource
        DataGrid.DataSource = BSource.DataSource

    End Sub
    ''' <summary>
    ''' A click on a name in the picker grid prepares a single-record report. An open report form is
    ''' closed first, so the following Show builds a new default instance that takes the new query
    ''' and mode.
    ''' </summary>
    Private Sub dg1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellContentClick

        If ReportFormIsOpen = True Then
            frmReport.Close()
        End If
        ' Header cells report RowIndex -1.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        ' The serial number from column 0 is placed directly into the query text, while the
        ' village is passed as @VarVillage.
        Dim varSrNo As String = dg1.Rows(e.RowIndex).Cells(0).Value
        Dim tmpVillage As String = ""
        ' Index 0 gives the Namuna 8 record for the picked serial. Index 1 sets nothing here
        ' because cmbNamunaType_SelectedIndexChanged disables dg1 for that type. Index 2 gives
        ' Namuna 9K. tmpPrintName carries the name from column 1.
        If cmbNamunaType.SelectedIndex = 0 Then
            VarVillage = cmbVillage.Text
            SqlForDirect = "Select * from tblApplicationNEw where App_SrNo=" & varSrNo & " and App_Village=@VarVillage"
            ReportMode = "Namuna8 D"
            tmpPrintName = dg1.Rows(e.RowIndex).Cells(1).Value

        ElseIf cmbNamunaType.SelectedIndex = 1 Then
        ElseIf cmbNamunaType.SelectedIndex = 2 Then

            ReportMode = "Namuna9k D"
            VarVillage = cmbVillage.Text

            ' Same columns as the whole-village Namuna 9 query, plus App_PropertyNo, restricted to
            ' one serial number.
            SqlForDirect = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax,App_PropertyNo from tblApplicationNEw where App_Village=@VarVillage and App_SrNo=" & varSrNo & ""
            tmpPrintName = dg1.Rows(e.RowIndex).Cells(1).Value

        End If
        ' Same viewer setup as in btnLoad_Click: docked fill, 75% zoom, print and export buttons
        ' hidden.
        frmReport.MdiParent = Me
        frmReport.Dock = DockStyle.Fill

        frmReport.CrystalReportViewer1.Zoom(75)
        frmReport.CrystalReportViewer1.ShowPrintButton = False

        frmReport.CrystalReportViewer1.ShowExportButton = False
        frmReport.Show()

    End Sub

    ''' <summary>
    ''' Namuna 9 (index 1) is reported for the whole village from btnLoad_Click, so row picking is
    ''' switched off for it. Every other index re-enables the grid.
    ''' </summary>
    Private Sub cmbNamunaType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNamunaType.SelectedIndexChanged
        If cmbNamunaType.SelectedIndex = 1 Then
            dg1.Enabled = False
        Else
            dg1.Enabled = True
        End If

    End Sub
    Private Sub ChangePasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePasswordToolStripMenuItem.Click

        frmResetPWD.MdiParent = Me
        frmResetPWD.StartPosition = FormStartPosition.CenterParent
        frmResetPWD.Show()


    End Sub

    Private Sub ARegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ARegisterToolStripMenuItem.Click
        frm8ARegister.MdiParent = Me
        frm8ARegister.MinimizeBox = False
        frm8ARegister.MaximizeBox = False
        frm8ARegister.StartPosition = FormStartPosition.CenterParent
        frm8ARegister.Show()

    End Sub

    ''' <summary>
    ''' Works like btnLoad_Click, but narrows the results by a name fragment typed in txtSerch.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Dim varGram As String = DecodeString(EGramsevakPro.varGram)

        If cmbVillage.SelectedIndex = -1 Then
            Exit Sub
        Else
            If cmbNamunaType.SelectedIndex = 1 Then
                ' Single quotes in the search text and Gram are doubled, so a name like O'Neil
                ' stays one SQL literal. This Namuna 9 query filters by Gram and name, not by
                ' village, and does not set VarVillage.
                SqlForDirect = "Select App_SrNo,App_Name,App_7,App_PendingGharpatti,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_Total1,App_TotalHelthTax,App_PendingPanipatti,App_20_Total1,App_TotalPanipatti,App_TotalGrossTax from tblApplicationNEw where App_Name like '%" & Replace(txtSerch.Text, "'", "''") & "%' and App_Gram='" & Replace(varGram, "'", "''") & "' order by App_SrNo asc"
                ReportMode = "Namuna9 D"
                frmReport.MdiParent = Me
                frmReport.Dock = DockStyle.Fill
                frmReport.CrystalReportViewer1.Zoom(75)
                frmReport.CrystalReportViewer1.ShowPrintButton = False
                frmReport.CrystalReportViewer1.ShowExportButton = False
                frmReport.Show()

            Else

                If cmbVillage.Text = "" Then
                    Exit Sub
                End If

                Dim SqlString As String = ""
                ' The name filter is literal text placed before the two placeholders. @tmpGram and
                ' @tmpTaluka therefore still appear in the positional order that
                ' AttachDataGridWithParameter binds.
                SqlString = "Select App_SrNo,App_name from tblApplicationNew where  App_Name like '%" & Replace(txtSerch.Text, "'", "''") & "%' and ((App_Gram=@tmpGram and App_Taluka=@tmpTaluka))"
                AttachDataGridWithParameter(dg1, SqlString, "tblApplication")

                dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                dg1.Columns(0).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
                dg1.Columns(1).DefaultCellStyle.Font = New Font("Kruti Dev 016", 12, FontStyle.Bold, GraphicsUnit.Point, 0)
                dg1.Columns(0).HeaderText = "dz-"
                dg1.Columns(1).HeaderText = "?kjekydkps uko"
                dg1.Columns(0).ReadOnly = True
                dg1.Columns(0).Width = 80
                dg1.Columns(1).ReadOnly = True
                lblTotal.Text = dg1.Rows.Count
            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem.Click
        frmoutwordRegister.MdiParent = Me
        frmoutwordRegister.Show()
    End Sub

    Private Sub AToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AToolStripMenuItem.Click
        RepNamunaTen2019.MdiParent = Me
        RepNamunaTen2019.Show()

    End Sub

    Private Sub TestToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TestToolStripMenuItem1.Click
        frmTest.Show()
    End Sub

    Private Sub UploadDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UploadDataToolStripMenuItem.Click
        MsgBox("Under construction!")

    End Sub

    Private Sub REPORTSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles REPORTSToolStripMenuItem.Click
        ' The quick view of Namuna 8/9/9-K (pnlSearch) opens and closes with the REPORTS menu.
        pnlSearch.Visible = Not pnlSearch.Visible
    End Sub

    Private Sub इडकसयदToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles इडकसयदToolStripMenuItem.Click
        frmRepIndexNew.MdiParent = Me
        frmRepIndexNew.ControlBox = False
        frmRepIndexNew.Dock = DockStyle.Fill
        frmRepIndexNew.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmRepIndexNew.Show()
    End Sub

    Private Sub MODIFYENTRYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MODIFYENTRYToolStripMenuItem.Click
        frmModifyData.MdiParent = Me
        frmModifyData.ControlBox = False
        frmModifyData.Dock = DockStyle.Fill
        frmModifyData.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmModifyData.Show()
    End Sub

    ''' <summary>
    ''' Adds a numeric C_ID column to tblConstDetails on a separate connection built from cnn's
    ''' connection string. The Using blocks dispose it, and an error from the ALTER, such as the
    ''' column already existing, is ignored.
    ''' </summary>
    Private Sub Create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim sSQL As String = "ALTER TABLE tblConstDetails ADD COLUMN C_ID Number"
        ConnectToDatabase()
        Using con As New OleDbConnection(cnn.ConnectionString)

            Using cmd = New OleDbCommand(sSQL, con)

                con.Open()
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                End Try
            End Using
        End Using
    End Sub
    Private Sub AddIDsToConst()

    End Sub

    Private Sub गषवरToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles गषवरToolStripMenuItem.Click
        frmRepGoshwara.MdiParent = Me
        frmRepGoshwara.ControlBox = False
        frmRepGoshwara.Dock = DockStyle.Fill
        frmRepGoshwara.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmRepGoshwara.Show()

    End Sub

    Private Sub txtSerch_TextChanged(sender As Object, e As EventArgs) Handles txtSerch.TextChanged

    End Sub

    ''' <summary>
    ''' BackupDBBeforeUpdate runs before the question. The Marathi prompt asks the user to contact
    ''' support before updating, since the data could otherwise be damaged. Only Yes runs BackupDB,
    ''' then UpdateDB, then the success message. MessageBox.Show returns a DialogResult, which is
    ''' compared with MsgBoxResult.Yes; both enums give Yes the value 6.
    ''' </summary>
    Private Sub UPDATEDBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UPDATEDBToolStripMenuItem.Click
        BackupDBBeforeUpdate()
        Me.Cursor = Cursors.WaitCursor
        Dim result As MsgBoxResult
        result = MessageBox.Show("कृपया डाटाबेस अपडेट करण्या आधी संपर्क करूनच अपडेट करा !अन्यथा आपली माहितीला प्रोब्लेम येऊ शकतो", "महत्वाची सूचना", MessageBoxButtons.YesNo)
        If result = MsgBoxResult.Yes Then
            BackupDB()
            UpdateDB()
            MsgBox("आपला डाटाबेस आता अपडेटेड आहे!")
        End If

        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' No prompt is shown here: a pre-update backup is taken, CreateTBLImages runs, and a thank-you
    ''' message says the database has been updated.
    ''' </summary>
    Private Sub ADDTBLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ADDTBLToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        BackupDBBeforeUpdate()
        CreateTBLImages()
        Me.Cursor = Cursors.Arrow


        MsgBox("आपला डाटाबेस अपडेट करण्यात आला आहे! आता आपण सोफ्टवेअर वापरू शकता !", MsgBoxStyle.Information, "धन्यवाद ")
    End Sub

    Private Sub IMPORTDATAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IMPORTDATAToolStripMenuItem.Click
        frmImportOldData.MdiParent = Me
        frmImportOldData.Show()
    End Sub

    ''' <summary>
    ''' The Update has no WHERE clause, so Const_BharankRate becomes '0' in every row of
    ''' tblConstDetails.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim SqlString As String = ""
        SqlString = "Update tblConstDetails set Const_BharankRate='0'"
        ModifyData(SqlString)
        MsgBox("OK")
    End Sub

    Private Sub AddVillageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddVillageToolStripMenuItem.Click

        Dim tmpPassword As Double
        ' The access code depends on the current hour and day of the month. For example, at 14:xx
        ' on the 5th it is (14 + 5 + 99) * 8 = 944.
        tmpPassword = (System.DateTime.Now.TimeOfDay.Hours + System.DateTime.Now.Day + 99) * 8
        Dim tmpGotPassword As String = InputBox("कृपया गाव टाकण्यासाठी संकेतांक टाका, नसल्यास संपर्क साधा !", "गाव टाकण्यासाठी", "0")
        ' Text that is not a number, including the empty string returned when the input box is
        ' cancelled, becomes 0. The smallest possible code is (0 + 1 + 99) * 8 = 800, so 0 never
        ' matches and the error message is shown.
        If Not IsNumeric(tmpGotPassword) Then
            tmpGotPassword = 0
        End If
        If tmpPassword = tmpGotPassword Then
            frmAddVillages.MdiParent = Me
            frmAddVillages.Show()
        Else
            MsgBox("आपण चुकीचा संकेतांक टाकताय, आपण समोर जाऊ शकत नाही ", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other borderless children, the certificate form docks to the left edge, not the
    ''' full area.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click

        frmCertificate.MdiParent = Me
        frmCertificate.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmCertificate.Dock = DockStyle.Left
        frmCertificate.Show()
    End Sub

    Private Sub UpdateDBMobileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateDBMobileToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Adds App_dand to tblApplicationNew through UpdateDBDandNumber only when CheckColumnExist
    ''' reports it missing. This method is not among the MDI_Load steps.
    ''' </summary>
    Private Sub UpdateDandColumn()
        Dim ISColumnsExist As Boolean = False
        ISColumnsExist = CheckColumnExist("App_dand", "tblApplicationNew")
        If ISColumnsExist Then
        Else
            UpdateDBDandNumber()
        End If

    End Sub
    ''' <summary>
    ''' Adds Setting_LangSupport to tblConfig when it is missing, then writes '1' into row 1. That
    ''' default is written only at the moment the column is created. DisconnectDatabase is called
    ''' after the check and again after the column is added, before ModifyData runs.
    ''' </summary>
    Private Sub UpdateLanguageSupportColumn()
        Dim ISColumnsExist As Boolean = False
        ISColumnsExist = CheckColumnExist("Setting_LangSupport", "tblConfig")
        DisconnectDatabase()
        If ISColumnsExist Then
        Else
            UpdateLangSupport()
            DisconnectDatabase()
            Dim SqlString As String = "Update tblConfig set Setting_LangSupport='1' where Setting_ID=1"
            ModifyData(SqlString)
        End If

    End Sub

    ''' <summary>
    ''' Adds App_MobileNumber only when it is missing. Like UpdateDandColumn, it is not called from
    ''' MDI_Load.
    ''' </summary>
    Private Sub UpdateMobileNumberColumn()
        Dim ISColumnsExist As Boolean = False
        ISColumnsExist = CheckColumnExist("App_MobileNumber", "tblApplicationNew")
        If ISColumnsExist Then
        Else
            UpdateDBMobileNumber()
        End If

    End Sub
    ''' <summary>
    ''' Called from MDI_Load; adds Setting_StartingNumber to tblConfig only when CheckColumnExist
    ''' reports it missing.
    ''' </summary>
    Private Sub UpdateStartNumberColumn()
        Dim ISColumnsExist As Boolean = False
        ISColumnsExist = CheckColumnExist("Setting_StartingNumber", "tblConfig")
        If ISColumnsExist Then
        Else
            UpdateDBStartingNumber()
        End If

    End Sub
    ''' <summary>
    ''' Called from MDI_Load; adds Setting_Namuna9kDate to tblConfig only when it is missing.
    ''' </summary>
    Private Sub UpdateNamuna9KDateColumn()
        Dim ISColumnsExist As Boolean = False
        ISColumnsExist = CheckColumnExist("Setting_Namuna9kDate", "tblConfig")
        If ISColumnsExist Then
        Else
            UpdateNamuna9KDate()
        End If

    End Sub

    ''' <summary>
    ''' Called from MDI_Load; adds Setting_AutoCalcTotal to tblConfig through
    ''' UpdateAutoCalculateTotal only when the column is missing.
    ''' </summary>
    Private Sub UpdateAutoCalcTotal()
        Dim ISColumnsExist As Boolean = False
        ISColumnsExist = CheckColumnExist("Setting_AutoCalcTotal", "tblConfig")
        If ISColumnsExist Then
        Else
            UpdateAutoCalculateTotal()
        End If

    End Sub

End Class
