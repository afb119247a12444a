' Lists one village's receipts within a date range, either for the Ghar, Diwa and Arogya taxes or
' for the water tax, plus a one-row grid of their column sums. The view button reads the tax-type
' combo and calls SubViewData. SubViewData builds Access SQL with the dates written in as #
' literals and the village passed as a parameter. It hands each query to
' AttachDataGridWithParameter to fill dg1 and dg2, then renames their columns by position. The
' print buttons instead set the shared ReportMode and VarVillage and show frmReport as a full-size
' MDI child.
Imports System.Data.OleDb
Public Class RepNamunaTen2019
    Dim fdt As Date = Date.Now
    Dim tdt As Date = Date.Now
    ''' <summary>
    ''' IsPani False shows the Ghar, Diwa and Arogya receipts from tblNamuna10Receipt, and True
    ''' shows tblNamuna10WaterReceipt; each branch fills dg1 with the rows and dg2 with their sums.
    ''' </summary>
    Private Sub SubViewData(ByVal IsPani As Boolean)
        ' Formatting with yyyy-MM-dd drops any time of day held by the pickers, so only the dates
        ' reach the Between literals.
        fdt = dt1.Value
        tdt = dt2.Value
        Dim SqlString As String = ""
        ' VarVillage is shared state that AttachDataGridWithParameter reads as the @VarVillage
        ' value, so it must be set before either grid is filled.
        VarVillage = cmbVillage.Text
        If IsPani = False Then
            ReportMode = "NonPani"
            ' The grid gets 14 columns in this order, and the headers below rely on it; totall at
            ' index 13 adds the three totals per row, e.g. 100 Ghar + 20 Diwa + 30 Arogya gives
            ' 150.
            SqlString = "Select Receipt_ID,Receipt_Date," & _
            "Receipt_Name,Receipt_PropNo,Receipt_PendingGhar,Receipt_ChaluGhar,Receipt_TotalGhar,Receipt_PendingDiwa,Receipt_ChaluDiwa,Receipt_TotalDiwa,Receipt_PendingArogya,Receipt_ChaluArogya,Receipt_TotalArogya,Receipt_TotalGhar+Receipt_TotalDiwa+ Receipt_TotalArogya as totall" & _
            " from tblNamuna10Receipt where Receipt_Date between #" & Format(fdt, "yyyy-MM-dd") & "# and #" & Format(tdt, "yyyy-MM-dd") & "# and Receipt_VillageName=@VarVillage"
            Dim PrintSql As String = ""
            ' This variant inserts Receipt_SrNo after Receipt_Name, so its column positions differ
            ' from the grid's; here it is only stored in lblSql and not run.
            PrintSql = "Select Receipt_ID,Receipt_Date," & _
            "Receipt_Name,Receipt_SrNo,Receipt_PropNo,Receipt_PendingGhar,Receipt_ChaluGhar,Receipt_TotalGhar,Receipt_PendingDiwa,Receipt_ChaluDiwa,Receipt_TotalDiwa,Receipt_PendingArogya,Receipt_ChaluArogya,Receipt_TotalArogya,Receipt_TotalGhar+Receipt_TotalDiwa+ Receipt_TotalArogya as totall" & _
            " from tblNamuna10Receipt where Receipt_Date between #" & Format(fdt, "yyyy-MM-dd") & "# and #" & Format(tdt, "yyyy-MM-dd") & "# and Receipt_VillageName=@VarVillage"
            lblSql.Text = PrintSql

            lblSql.Text = PrintSql
            AttachDataGridWithParameter(dg1, SqlString, "tblNamuna10Receipt")

            With dg1
                ' Fonts go on every column except 2, the owner-name column, which keeps the grid's
                ' default font.
                .Columns(0).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(1).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(3).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)

                .Columns(4).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(5).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(6).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(7).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(8).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(9).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(10).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(11).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(12).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(13).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)

                ' Headers are assigned by index into the SELECT list, so adding or moving a field
                ' in SqlString shifts every header after it.
                .Columns(0).HeaderText = "अ.क्र."
                .Columns(1).HeaderText = "पावती दिनांक"
                .Columns(2).HeaderText = "मा.धारकाचे नाव"
                .Columns(3).HeaderText = "मा.क्र."
                .Columns(4).HeaderText = "थकीत घरपट्टी"
                .Columns(5).HeaderText = "चालू घरपट्टी"
                .Columns(6).HeaderText = "एकूण घरपट्टी"
                .Columns(7).HeaderText = "थकीत दिवाकर"
                .Columns(8).HeaderText = "चालू दिवाकर"
                .Columns(9).HeaderText = "एकूण दिवाकर"
                .Columns(10).HeaderText = "थकीत आ.कर"
                .Columns(11).HeaderText = "चालू आ.कर"
                .Columns(12).HeaderText = "एकूण आ.कर"
                .Columns(13).HeaderText = "एकूण कर"

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End With
            ' An aggregate with no GROUP BY yields exactly one row; when no receipt matches, each
            ' Sum is Null and dg2 shows one row of empty cells.
            SqlString = "Select sum(Receipt_PendingGhar),sum(Receipt_ChaluGhar),sum(Receipt_TotalGhar),sum(Receipt_PendingDiwa),sum(Receipt_ChaluDiwa),sum(Receipt_TotalDiwa),sum(Receipt_PendingArogya),sum(Receipt_ChaluArogya),sum(Receipt_TotalArogya),sum(+Receipt_TotalGhar + Receipt_TotalDiwa +Receipt_TotalArogya)" & _
            "from tblNamuna10Receipt where Receipt_Date between #" & Format(fdt, "yyyy-MM-dd") & "# and #" & Format(tdt, "yyyy-MM-dd") & "# and Receipt_VillageName=@VarVillage"
            AttachDataGridWithParameter(dg2, SqlString, "tblNamuna10Receipt")
            With dg2
                .Columns(0).HeaderText = "थकीत घरपट्टी"
                .Columns(1).HeaderText = "चालू घरपट्टी"
                .Columns(2).HeaderText = "एकूण घरपट्टी"
                .Columns(3).HeaderText = "थकीत दिवाकर"
                .Columns(4).HeaderText = "चालू दिवाकर"
                .Columns(5).HeaderText = "एकूण दिवाकर"
                .Columns(6).HeaderText = "थकीत आ.कर"
                .Columns(7).HeaderText = "चालू आ.कर"
                .Columns(8).HeaderText = "एकूण आ.कर"
                .Columns(9).HeaderText = "एकूण कर"
            End With
        ElseIf IsPani = True Then
            ' The water layout has 8 columns, with Receipt_PaniType last at index 7; fonts below
            ' cover 0, 1 and 3 to 6.
            SqlString = "Select Receipt_ID,Receipt_Date," & _
            "Receipt_Name,Receipt_PropNo,Receipt_PendingPani,Receipt_ChaluPani,Receipt_TotalPani,Receipt_PaniType" & _
            " from tblNamuna10WaterReceipt where Receipt_Date between #" & Format(fdt, "yyyy-MM-dd") & "# and #" & Format(tdt, "yyyy-MM-dd") & "# and Receipt_VillageName=@VarVillage"
            ' tableName only names the DataTable inside the new DataSet, so reusing the other
            ' table's name does not change which table is queried.
            AttachDataGridWithParameter(dg1, SqlString, "tblNamuna10Receipt")
            Dim PrintSql As String = ""
            ' The print query selects every column of the water table, unlike the grid query.
            PrintSql = "Select * from tblNamuna10WaterReceipt where Receipt_Date between #" & Format(fdt, "yyyy-MM-dd") & "# and #" & Format(tdt, "yyyy-MM-dd") & "# and Receipt_VillageName=@VarVillage"
            lblSql.Text = PrintSql
            With dg1
                .Columns(0).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(1).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(3).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)

                .Columns(4).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(5).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Columns(6).DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, 0)

                .Columns(0).HeaderText = "अ.क्र."
                .Columns(1).HeaderText = "पावती दिनांक"
                .Columns(2).HeaderText = "मा.धारकाचे नाव"
                .Columns(3).HeaderText = "मा.क्र."
                .Columns(4).HeaderText = "थकीत पाणीपट्टी"
                .Columns(5).HeaderText = "चालू पाणीपट्टी"
                .Columns(6).HeaderText = "एकूण पाणीपट्टी"
                .Columns(7).HeaderText = "पाणी प्रकार"
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End With
            ' Three sums map to dg2 columns 0 to 2 in the order headed below.
            SqlString = "Select sum(Receipt_PendingPani),sum(Receipt_ChaluPani),sum(Receipt_TotalPani)" & _
            " from tblNamuna10WaterReceipt where Receipt_Date between #" & Format(fdt, "yyyy-MM-dd") & "# and #" & Format(tdt, "yyyy-MM-dd") & "# and Receipt_VillageName=@VarVillage"
            AttachDataGridWithParameter(dg2, SqlString, "tblNamuna10Receipt")
            With dg2
                .Columns(0).HeaderText = "थकीत पाणीपट्टी"
                .Columns(1).HeaderText = "चालू पाणीपट्टी"
                .Columns(2).HeaderText = "एकूण पाणीपट्टी"
            End With
        End If
    End Sub
    ''' <summary>
    ''' Runs SqlString against the module-level cnn with VarVillage, fdt and tdt as parameters,
    ''' loads the result into a new DataSet under tableName and binds DataGrid to it.
    ''' </summary>
    Public Sub AttachDataGridWithParameter(ByVal DataGrid As System.Windows.Forms.DataGridView, ByVal SqlString As String, ByVal tableName As String)
        Dim varGram As String = DecodeString(Module1.varGram)
        Dim varTaluka As String = DecodeString(Module1.VarTaluka)
        Call ConnectToDatabase()
        Dim MyDs As DataSet
        Dim MyDa As OleDbDataAdapter
        Dim CMD As New OleDbCommand(SqlString, cnn)
        ' The adapter is built from the command text alone, so the parameters must be attached to
        ' MyDa.SelectCommand rather than to CMD.
        MyDa = New OleDbDataAdapter(CMD.CommandText, cnn)
        ' OleDb binds parameters by position, not by name, and the shown queries hold only the
        ' @VarVillage placeholder, so VarVillage must stay first.
        With MyDa.SelectCommand.Parameters
            .Add(New System.Data.OleDb.OleDbParameter("@VarVillage", CType(VarVillage, String)))
            .Add(New System.Data.OleDb.OleDbParameter("@FDT", CType(fdt, Date)))
            .Add(New System.Data.OleDb.OleDbParameter("@tDT", CType(tdt, Date)))
        End With
        MyDs = New DataSet("ds")
        ' Fill opens the connection if it is closed. A new DataSet on each call means the grid's
        ' previous rows are replaced rather than appended.
        MyDa.Fill(MyDs, tableName)

        Dim MyBindingsource As New BindingSource
        MyBindingsource.DataSource = New BindingSource(MyDs, tableName)

        ' The grid is bound to the inner BindingSource over the DataSet table; the outer one only
        ' holds it.
        DataGrid.DataSource = MyBindingsource.DataSource
    End Sub

    Private Sub RepNamunaTen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting SelectedIndex to 0 needs at least one item in each combo, so a gram with no
        ' villages in tblVillageMaster makes this line throw.
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)
        cmbKarPrakar.SelectedIndex = 0
        cmbVillage.SelectedIndex = 0
    End Sub
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' Index 0 is the non-water report and 1 is water; any other selection leaves the grids
        ' unchanged.
        If cmbKarPrakar.SelectedIndex = 0 Then
            SubViewData(False)
        ElseIf cmbKarPrakar.SelectedIndex = 1 Then
            SubViewData(True)
        Else
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Printing does not query here; it sets ReportMode and VarVillage for frmReport, with
        ' "NonPani" or "WithPani" matching the two combo indices.
        If cmbKarPrakar.SelectedIndex = 0 Then
            ReportMode = "NonPani"
            ' The report opens as an MDI child filling MDI with no border or control box, so
            ' closing it depends on the report form itself.
            frmReport.MdiParent = MDI
            frmReport.ControlBox = False
            frmReport.Dock = DockStyle.Fill
            frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            VarVillage = cmbVillage.Text
            frmReport.Show()
        ElseIf cmbKarPrakar.SelectedIndex = 1 Then
            ReportMode = "WithPani"
            frmReport.MdiParent = MDI
            frmReport.ControlBox = False
            frmReport.Dock = DockStyle.Fill
            frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            VarVillage = cmbVillage.Text
            frmReport.Show()
        End If
    End Sub

    Private Sub btnShowImg_Click(sender As Object, e As EventArgs) Handles btnShowImg.Click
        ' The view runs first so dg1 has its columns before their widths are set; with no
        ' selection handled there, index 7 may not exist.
        Call btnView_Click(sender, e)
        dg1.Columns(0).Width = 50
        dg1.Columns(2).Width = 200
        dg1.Columns(1).Width = 80
        dg1.Columns(3).Width = 50
        dg1.Columns(4).Width = 50
        dg1.Columns(5).Width = 50
        dg1.Columns(6).Width = 50
        dg1.Columns(7).Width = 50
        ' The water tax receipts have eight columns (0 to 7).
        If cmbKarPrakar.SelectedIndex = 0 Then
            dg1.Columns(8).Width = 50
            dg1.Columns(9).Width = 50
        End If

        ' RowTemplate applies only to rows the grid creates later, so the sums row already shown
        ' keeps its height until dg2 is filled again.
        dg2.RowTemplate.Height = 50

    End Sub

    Private Sub btnPrintImg_Click(sender As Object, e As EventArgs) Handles btnPrintImg.Click
        ' Reuses the print handler, so both buttons set the same shared state.
        Call btnPrint_Click(sender, e)
    End Sub

    Private Sub btnCloseImg_Click(sender As Object, e As EventArgs) Handles btnCloseImg.Click
        ' Reuses the exit handler, which closes this form.
        Call btnExit_Click(sender, e)
    End Sub
End Class
