' Loads one village's tax records into a grid and keeps each row's totals current as cells are
' edited. The Show button reads the penalty rate, then loads the rows that match the village, gram
' and taluka chosen in the combo boxes through AttachDataGridWithParameter. It then styles and
' labels the query's columns and enables the print buttons. Clicking a cell copies that row's
' values into the collection details, highlights the matching column in the totals grid and
' suggests the next receipt number. Ending an edit recomputes that row's pair totals, deduction
' and grand total in place.
Imports System.Data.OleDb
Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form


    Private Sub btnShow_Click(sender As System.Object, e As System.EventArgs) Handles btnShow.Click
        ' Loading stops if no village is selected or its text is empty, because the query filters
        ' on this text.
        If cmbVillage.SelectedIndex = -1 Then Exit Sub
        If cmbVillage.Text = "" Then Exit Sub

        Dim stSql2 As String = ""
        Dim stRate As String = ""


        Try
            ' The penalty rate is read as text from tblRate and kept as a fraction. For example,
            ' "18" becomes 0.18. An empty or non-numeric value gives a rate of 0.
            stRate = CheckFieldData("tblRate", "Rate_Penalty", "")

            If Not IsNumeric(stRate) Then
                TmpNamuna9DandRate = 0.0

            Else
                TmpNamuna9DandRate = CDbl(stRate) / 100

            End If

        Catch ex As Exception
            ' If the rate read fails, the user sees a message, the rate is set to 0 and the grid
            ' is not loaded.
            MsgBox("कृपया या सुविधेच्या वापरासाठी आपली प्रणाली अपडेट करून घ्यावी! अपडेट साठी संपर्क ९८७६५४३२१०", MsgBoxStyle.Information)
            TmpNamuna9DandRate = 0.0

            Exit Sub

        End Try

        ' The three placeholders are filled in AttachDataGridWithParameter as village, gram, then
        ' taluka. OleDb binds parameters by position, not by name, so this order in the where
        ' clause must match that method's order.
        stSql2 = "Select App_SrNo,App_Village,App_name,App_PendingGharpatti,App_Dand,App_17_Total1,App_TotalGharpatti,App_PendingDiwabatti,App_18_Total1,App_TotalDiwabatti,App_PendingHelthTax,App_19_total1,App_TotalHelthTax,App_PendingPanipatti,App_20_total1,App_TotalPanipatti,App_SafaiKarPending,App_SafaiKarChalu,App_SafaiKarEkun,App_NoticeFees,App_WarrantFees,App_TotalGrossTax from tblApplicationNew" _
        & " where ((App_Village=@tmpVillage and App_Gram=@tmpGram" _
        & " and App_Taluka=@tmpTaluka)) order by App_SrNo asc"

        ' The designer's columns (the 2023 layout) are cleared first, so the indexes below are this
        ' query's columns, as the 2023 loader clears them.
        dg1.Columns.Clear()
        AttachDataGridWithParameter(dg1, stSql2, "tblApplicationNew")


        ' The column indexes below follow the select list. Adding or removing a field in the query
        ' shifts every later index, so the fonts and headers would move with it.
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill


        dg1.Columns(0).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        ' The village column is hidden because every loaded row has the village already chosen in
        ' the combo box.
        dg1.Columns(1).Visible = False
        dg1.Columns(1).DefaultCellStyle.Font = New System.Drawing.Font("Kruti Dev 016", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(2).DefaultCellStyle.Font = New System.Drawing.Font("Kruti Dev 016", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(2).Width = 120
        dg1.Columns(3).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(4).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(5).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(6).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(7).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(8).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(9).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(10).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(11).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(12).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(13).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(14).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(15).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(16).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(17).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(18).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(19).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(20).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dg1.Columns(21).DefaultCellStyle.Font = New System.Drawing.Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        ' The Marathi headers replace the raw field names, one for each of the 22 selected
        ' columns.
        dg1.Columns(0).HeaderText = "घर क्र."
        dg1.Columns(1).HeaderText = "गाव"
        dg1.Columns(2).HeaderText = "मालक नाव"
        dg1.Columns(3).HeaderText = "थकीत घर"
        dg1.Columns(4).HeaderText = "दंड"
        dg1.Columns(5).HeaderText = "चालू घर"
        dg1.Columns(6).HeaderText = "एकूण घर"
        dg1.Columns(7).HeaderText = "थकीत दिवा"
        dg1.Columns(8).HeaderText = "चालू दिवा"
        dg1.Columns(9).HeaderText = "एकूण दिवा"
        dg1.Columns(10).HeaderText = "थकीत आ.कर"
        dg1.Columns(11).HeaderText = "चालू आ.कर"
        dg1.Columns(12).HeaderText = "एकूण आ.कर"
        dg1.Columns(13).HeaderText = "थकीत पाणी"
        dg1.Columns(14).HeaderText = "चालू पाणी"
        dg1.Columns(15).HeaderText = "एकूण पाणी"
        dg1.Columns(16).HeaderText = "थकीत सफाई"
        dg1.Columns(17).HeaderText = "चालू सफाई"
        dg1.Columns(18).HeaderText = "एकूण सफाई"
        dg1.Columns(19).HeaderText = "नोटीस फी"
        dg1.Columns(20).HeaderText = "वारंट फी"
        dg1.Columns(21).HeaderText = "एकूण"


        ' Shows how many rows the grid holds after the load.
        txtTotal.Text = dg1.Rows.Count
        ' The print and related buttons become usable only after a village's rows are loaded.
        btnPrint.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        btnPrint9k.Enabled = True
        Button4.Enabled = True

    End Sub


    ''' <summary>
    ''' Fills the given grid with the result of SqlString. Its three parameters are bound to the
    ''' current gram, taluka and village combo texts. Each call builds a new DataSet, so earlier
    ''' rows are replaced.
    ''' </summary>
    Public Sub AttachDataGridWithParameter(ByVal DataGrid As DataGridView, ByVal SqlString As String, ByVal tableName As String)
        ' The combo texts are read when the method is called, so the filter always reflects the
        ' current selections.
        Dim tmpGram As String = cmbGram.Text
        Dim tmpTaluka As String = cmbTaluka.Text
        Dim tmpVillage As String = cmbVillage.Text

        ConnectToDatabase()

        Dim cmd As New OleDbCommand(SqlString, cnn)

        ' The adapter gets its own select command built from the text and the connection. The
        ' parameters below are added to that command.
        Dim da As New OleDbDataAdapter(cmd.CommandText, cnn)
        ' These parameters are added in the order the placeholders appear in the query: village,
        ' gram, taluka.
        With da.SelectCommand.Parameters
            .Add(New OleDbParameter("@tmpVillage", CType(tmpVillage, String)))
            .Add(New OleDbParameter("@tmpGram", CType(tmpGram, String)))
            .Add(New OleDbParameter("@tmpTaluka", CType(tmpTaluka, String)))
        End With
        Dim ds As New DataSet("ds")
        Dim bs As BindingSource

        ' Fill opens the connection if it is closed, closes it again afterwards, and names the
        ' resulting DataTable after tableName.
        da.Fill(ds, tableName)
        bs = New BindingSource
        bs.DataSource = New BindingSource(ds, tableName)

        ' The grid is bound to a BindingSource over the filled table, so edits made in the grid go
        ' into that DataTable.
        DataGrid.DataSource = bs.DataSource

    End Sub

    ''' <summary>
    ''' Copies the clicked row into the collection details and marks the clicked column in the
    ''' totals grid. Clicking a header gives RowIndex -1, so the first row read throws and the outer
    ''' Catch ends the handler.
    ''' </summary>
    Private Sub dg1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellClick
        Me.Cursor = Cursors.WaitCursor
        Try
            lblRowIndex.Text = e.RowIndex

            ' The array has 24 slots, numbered 0 to 23, passed in this order to
            ' AddVasuliDetailsToGrid.
            Dim myValues(23) As Object
            myValues(0) = dg1.Rows(e.RowIndex).Cells(0).Value
            myValues(1) = dg1.Rows(e.RowIndex).Cells(1).Value
            ' Slot 2 always holds a fixed Marathi label rather than a cell value.
            myValues(2) = "मागणी"
            myValues(3) = dg1.Rows(e.RowIndex).Cells(9).Value
            myValues(4) = dg1.Rows(e.RowIndex).Cells(10).Value
            myValues(5) = dg1.Rows(e.RowIndex).Cells(11).Value
            myValues(6) = dg1.Rows(e.RowIndex).Cells(12).Value
            myValues(7) = dg1.Rows(e.RowIndex).Cells(13).Value
            myValues(8) = dg1.Rows(e.RowIndex).Cells(14).Value
            myValues(9) = dg1.Rows(e.RowIndex).Cells(15).Value
            myValues(10) = dg1.Rows(e.RowIndex).Cells(16).Value

            myValues(11) = dg1.Rows(e.RowIndex).Cells(17).Value

            myValues(12) = dg1.Rows(e.RowIndex).Cells(18).Value

            myValues(13) = dg1.Rows(e.RowIndex).Cells(19).Value


            myValues(14) = dg1.Rows(e.RowIndex).Cells(20).Value
            myValues(15) = dg1.Rows(e.RowIndex).Cells(21).Value
            myValues(16) = dg1.Rows(e.RowIndex).Cells(22).Value
            myValues(17) = dg1.Rows(e.RowIndex).Cells(23).Value
            myValues(18) = dg1.Rows(e.RowIndex).Cells(24).Value
            myValues(19) = dg1.Rows(e.RowIndex).Cells(25).Value
            myValues(20) = dg1.Rows(e.RowIndex).Cells(26).Value
            myValues(21) = dg1.Rows(e.RowIndex).Cells(27).Value
            ' Slots 22 and 23 take cells 33 and 34, the rounded deduction and grand total that
            ' dg1_CellEndEdit writes.
            myValues(22) = dg1.Rows(e.RowIndex).Cells(33).Value
            myValues(23) = dg1.Rows(e.RowIndex).Cells(34).Value
            AddVasuliDetailsToGrid(myValues)

            ' Only the clicked column index is painted yellow in row 0 of the totals grid. Every
            ' other column up to 34 is reset to white.
            For i As Int32 = 0 To dg1.Columns.Count - 1
                If i = 35 Then
                    Exit For
                End If
                If e.ColumnIndex = i Then

                    ' Each cell is painted in its own Try, so a column the totals grid lacks is
                    ' skipped without stopping the loop.
                    Try
                        dgNamuna9Total.Rows(0).Cells(e.ColumnIndex).Style.BackColor = System.Drawing.Color.Yellow


                    Catch ex As Exception

                    End Try
                Else
                    Try
                        dgNamuna9Total.Rows(0).Cells(i).Style.BackColor = System.Drawing.Color.White

                    Catch ex As Exception

                    End Try
                End If
            Next


            'next receipt number
            Using adoConnection As New OleDbConnection(CnnConnectionString)
                adoConnection.Open()

                Dim myDigit As Integer
                ' The suggested receipt number is the count of stored receipts plus one. For
                ' example, 41 stored receipts gives 42.
                Using adoCommand As New OleDbCommand("SELECT COUNT(*) FROM tblVasuliReceipt", adoConnection)
                    myDigit = CType(adoCommand.ExecuteScalar(), Integer)
                End Using
                txtVasuliPavtiNo.Text = myDigit + 1

            End Using


        Catch ex As Exception

        End Try
        ' The cursor is restored even after a failure, because the outer Catch swallows every
        ' exception.
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Recomputes the edited row's pair totals, the deduction in cell 33 and the grand total in
    ''' cell 34. Each guarded read falls back to 0 when the cell is empty or not numeric.
    ''' Nothing is done when the grid has fewer columns than the cells used here.
    ''' </summary>
    Private Sub dg1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellEndEdit
        Dim dGharpatti, dGharpattiDand, dGharpattiChalu, dKharchane As Double
        Dim dDiwabatti, dDiwabattiDand As Double
        Dim dArogyaKar, dArogyaKarDand As Double
        Dim dPanipatti, dPanipattiDand As Double
        Dim dKochraKar, dKochraKarDand As Double
        Dim dNotic, dWarrant As Double
        Dim dChalKayam, dKayamMudat As Double
        Dim dOtherCharge1, dOtherCharge2 As Double
        Dim ChaluKarExempt As Double
        Dim TotalDand, dTaxInTotal As Double

        If dg1.Columns.Count < 36 Then Exit Sub


        Try
            ' The cell value is converted to Double on assignment. DBNull or non-numeric text
            ' throws, and the Catch then uses 0.
            dGharpatti = dg1.Rows(e.RowIndex).Cells(9).Value
        Catch ex As Exception
            dGharpatti = 0.0
        End Try
        dGharpattiDand = 0.0
        Try
            dGharpattiDand = dg1.Rows(e.RowIndex).Cells(10).Value

        Catch ex As Exception
            dGharpattiDand = 0.0

        End Try

        dGharpattiChalu = 0.0
        Try

            dGharpattiChalu = dg1.Rows(e.RowIndex).Cells(11).Value
        Catch ex As Exception

            dGharpattiChalu = 0.0
        End Try
        ' The house total is arrears plus penalty plus current. For example, 100 + 10 + 50 = 160,
        ' written to cell 12.
        dKharchane = dGharpatti + dGharpattiDand + dGharpattiChalu

        dg1.Rows(e.RowIndex).Cells(12).Value = dKharchane

        'end of gharpatti
        dDiwabatti = 0.0

        Try
            dDiwabatti = dg1.Rows(e.RowIndex).Cells(13).Value
        Catch ex As Exception
            dDiwabatti = 0.0
        End Try
        dDiwabattiDand = 0.0
        Try
            dDiwabattiDand = dg1.Rows(e.RowIndex).Cells(14).Value

        Catch ex As Exception
            dDiwabattiDand = 0.0

        End Try

        Dim dTotalDiwabatti As Double
        ' Each later pair follows the same pattern: its two cells are added and the sum goes into
        ' the next cell. Here that is cells 13 and 14 into cell 15.
        dTotalDiwabatti = dDiwabatti + dDiwabattiDand

        dg1.Rows(e.RowIndex).Cells(15).Value = dTotalDiwabatti
        ' end of diwabatti

        dArogyaKar = 0.0
        Try
            dArogyaKar = dg1.Rows(e.RowIndex).Cells(16).Value
        Catch ex As Exception
            dArogyaKar = 0.0
        End Try
        dArogyaKarDand = 0.0
        Try
            dArogyaKarDand = dg1.Rows(e.RowIndex).Cells(17).Value

        Catch ex As Exception
            dArogyaKarDand = 0.0

        End Try

        Dim dTotalArogyaKar As Double
        dTotalArogyaKar = dArogyaKarDand + dArogyaKar

        dg1.Rows(e.RowIndex).Cells(18).Value = dTotalArogyaKar
        ' end of arogyakar

        dNotic = 1.0
        Try
            dNotic = dg1.Rows(e.RowIndex).Cells(19).Value
        Catch ex As Exception
            dNotic = 0.0
        End Try
        dWarrant = 0.0
        Try
            dWarrant = dg1.Rows(e.RowIndex).Cells(20).Value

        Catch ex As Exception
            dWarrant = 0.0

        End Try

        Dim dTotalNoticWarrant As Double
        ' The notice and warrant pair fills cell 21 the same way. Cell 19 falls back to 0 like
        ' every other guarded read.
        dTotalNoticWarrant = dNotic + dWarrant

        dg1.Rows(e.RowIndex).Cells(21).Value = dTotalNoticWarrant


        'end of notic
        dPanipatti = 0.0
        Try
            dPanipatti = dg1.Rows(e.RowIndex).Cells(22).Value
        Catch ex As Exception
            dPanipatti = 0.0
        End Try


        dPanipattiDand = 0.0
        Try
            dPanipattiDand = dg1.Rows(e.RowIndex).Cells(23).Value

        Catch ex As Exception
            dPanipattiDand = 0.0

        End Try

        Dim dTotalPanipatti As Double
        dTotalPanipatti = dPanipatti + dPanipattiDand
        dg1.Rows(e.RowIndex).Cells(24).Value = dTotalPanipatti

        'end of panipatti
        dKochraKar = 0.0
        Try
            dKochraKar = dg1.Rows(e.RowIndex).Cells(25).Value
        Catch ex As Exception
            dKochraKar = 0.0
        End Try
        dKochraKarDand = 0.0
        Try
            dKochraKarDand = dg1.Rows(e.RowIndex).Cells(26).Value

        Catch ex As Exception
            dKochraKarDand = 0.0

        End Try

        Dim dTotalKochraKar As Double
        dTotalKochraKar = dKochraKar + dKochraKarDand

        dg1.Rows(e.RowIndex).Cells(27).Value = dTotalKochraKar


        dChalKayam = 0.0
        Try
            dChalKayam = dg1.Rows(e.RowIndex).Cells(28).Value
        Catch ex As Exception
            dChalKayam = 0.0
        End Try

        dKayamMudat = 0.0

        Try
            dKayamMudat = dg1.Rows(e.RowIndex).Cells(29).Value
        Catch ex As Exception
            dKayamMudat = 0.0


        End Try


        Dim dTotalChalKayam As Double
        ' Cells 28 and 29 are summed into cell 30. Cells 31 and 32 are not paired; they are added
        ' straight into the grand total.
        dTotalChalKayam = dChalKayam + dKayamMudat
        dg1.Rows(e.RowIndex).Cells(30).Value = dTotalChalKayam


        dOtherCharge1 = 0.0
        Try
            dOtherCharge1 = dg1.Rows(e.RowIndex).Cells(31).Value
        Catch ex As Exception
            dOtherCharge1 = 0.0
        End Try

        dOtherCharge2 = 0.0
        Try
            dOtherCharge2 = dg1.Rows(e.RowIndex).Cells(32).Value
        Catch ex As Exception
            dOtherCharge2 = 0.0
        End Try


        dTaxInTotal = 0.0
        ' Cell 35 is read without a fallback, so it must hold a number. It is used as a multiplier
        ' on the taxed amounts.
        ChaluKarExempt = dg1.Rows(e.RowIndex).Cells(35).Value
        TotalDand = 0.0

        ' Only the second cell of each pair goes into the taxed amount, plus the house current
        ' value from cell 11. The first cells of the pairs are left out.
        dTaxInTotal = dGharpattiChalu + dDiwabattiDand _
                + dArogyaKarDand + dWarrant + dPanipattiDand + dKochraKarDand + dKayamMudat

        TotalDand = dTaxInTotal * ChaluKarExempt
        ' Math.Round uses banker's rounding here. For example, a taxed amount of 50 times 0.05
        ' gives 2.5, which is stored as 2, not 3.
        dg1.Rows(e.RowIndex).Cells(33).Value = Math.Round(TotalDand, 0)


        Dim Total As Double
        ' The grand total adds every pair total and both other charges, then subtracts the same
        ' rounded deduction stored in cell 33. For example, 160 + 20 + 2 - 2 = 180 when only the
        ' house and lamp pairs hold values.
        Total = dKharchane + dTotalDiwabatti + dTotalArogyaKar + dTotalNoticWarrant + dTotalPanipatti + dTotalKochraKar + dTotalChalKayam _
            + dOtherCharge1 + dOtherCharge2 - Math.Round(TotalDand, 0)
        dg1.Rows(e.RowIndex).Cells(34).Value = Total

    End Sub

End Class
