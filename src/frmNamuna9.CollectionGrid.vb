' Builds and computes a two-row collection grid, dgNamuna10, on the form. AddVasuliDetailsToGrid
' fills it with a read-only first row taken from the caller's array and an editable second row of
' zeros, then styles both rows. CalculateDGVasuli reads only the second row, turns blank or
' non-numeric cells into 0, and fills the subtotal cells. It also derives cell 22 from a factor in
' the dg1 row named by lblRowIndex and writes the net total to cell 23. The save button requires
' both rows to exist, then calls SaveVasuliDataToTable before CalculateGrossTotalinDG.
Option Explicit On

Imports ClosedXML
Imports ClosedXML.Excel
Imports System.Data.SqlClient
#Region "Namuna demand"
Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

#Region "Add rows dynamicallay into dgVasuli datagrid view"
    ''' <summary>
    ''' arData needs at least 24 elements, since indexes 0 to 23 are written; after the call the
    ''' caller's array is left holding the heading-and-zeros template.
    ''' </summary>
    Private Sub AddVasuliDetailsToGrid(arData() As Object)
        Dim x As Integer

        If dgNamuna10.Rows.Count > 0 Then
            dgNamuna10.Rows.Clear()
        End If

        ' The first pass adds arData unchanged as row 0; the second pass adds the rebuilt template
        ' (heading in cell 2, zeros elsewhere) as row 1.
        For x = 0 To 1 '2 rows
            dgNamuna10.Rows.Add(arData)
            ' Clear the array for the next row
            Array.Clear(arData, 0, arData.Length)
            'Index 2 holds the heading text of the row, all other cells default to 0
            For y As Integer = 0 To 23
                If y = 2 Then
                    arData(2) = "वसुली"
                Else
                    arData(y) = 0
                End If

            Next
        Next

        dgNamuna10.Columns(0).Visible = False
        dgNamuna10.Columns(1).Visible = False

        dgNamuna10.Columns(2).DefaultCellStyle.Font = New Font("Arial Unicode MS", 10, FontStyle.Bold)

        For x = 0 To dgNamuna10.Columns.Count - 1
            dgNamuna10.Columns(x).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next

        dgNamuna10.Rows(0).DefaultCellStyle.Font = New Font("Arial Unicode MS", 10, FontStyle.Regular)
        dgNamuna10.SelectionMode = DataGridViewSelectionMode.CellSelect
        dgNamuna10.MultiSelect = False

        dgNamuna10.Rows(1).DefaultCellStyle.Font = New Font("Arial Unicode MS", 10, FontStyle.Bold)

        dgNamuna10.Rows(0).DefaultCellStyle.BackColor = Color.Coral
        dgNamuna10.Rows(1).DefaultCellStyle.BackColor = Color.White
        dgNamuna10.Columns(2).DefaultCellStyle.BackColor = Color.Indigo

        ' Only row 1 takes user input; row 0 keeps the values passed in.
        dgNamuna10.Rows(0).ReadOnly = True
        dgNamuna10.Rows(1).ReadOnly = False
        dgNamuna10.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        dgNamuna10.Rows(0).Height = 35
        dgNamuna10.Rows(1).Height = 35

        lblVasuliID.Text = 0

        ' The entry panel is usable only while cbShowAllNondi is unchecked.
        If cbShowAllNondi.Checked = False Then
            pnlVasuli.Enabled = True
        Else
            pnlVasuli.Enabled = False
        End If
    End Sub
#End Region

#Region "CalculateDGVasuli ....."
    Private Sub CalculateDGVasuli()
        Dim i As Integer
        Dim total As Double
        Dim pratikurutva As Double
        Dim rownum_kjh As Double
        Dim vasulipatrakh As Double

        ' Cleaning cells 3 to 23 first means every CDbl below gets a number rather than failing on
        ' text or DBNull.
        For i = 3 To 23
            If Not (IsNumeric(dgNamuna10.Rows(1).Cells(i).Value)) Or IsDBNull(dgNamuna10.Rows(1).Cells(i).Value) Then
                dgNamuna10.Rows(1).Cells(i).Value = 0
            End If
        Next
        ' Each subtotal cell sums the cells just before it: 6 = 3+4+5, 9 = 7+8, and so on up to 21
        ' = 19+20.
        dgNamuna10.Rows(1).Cells(6).Value = CDbl(dgNamuna10.Rows(1).Cells(3).Value) + CDbl(dgNamuna10.Rows(1).Cells(4).Value) + CDbl(dgNamuna10.Rows(1).Cells(5).Value)

        dgNamuna10.Rows(1).Cells(9).Value = CDbl(dgNamuna10.Rows(1).Cells(7).Value) + CDbl(dgNamuna10.Rows(1).Cells(8).Value)
        dgNamuna10.Rows(1).Cells(12).Value = CDbl(dgNamuna10.Rows(1).Cells(10).Value) + CDbl(dgNamuna10.Rows(1).Cells(11).Value)

        dgNamuna10.Rows(1).Cells(15).Value = CDbl(dgNamuna10.Rows(1).Cells(13).Value) + CDbl(dgNamuna10.Rows(1).Cells(14).Value)
        dgNamuna10.Rows(1).Cells(18).Value = CDbl(dgNamuna10.Rows(1).Cells(16).Value) + CDbl(dgNamuna10.Rows(1).Cells(17).Value)
        dgNamuna10.Rows(1).Cells(21).Value = CDbl(dgNamuna10.Rows(1).Cells(19).Value) + CDbl(dgNamuna10.Rows(1).Cells(20).Value)
        pratikurutva = 0.0
        ' Precondition: lblRowIndex must hold a valid dg1 row index whose cell 35 is numeric, or
        ' this conversion fails.
        rownum_kjh = CDbl(dg1.Rows(CInt(lblRowIndex.Text)).Cells(35).Value)

        vasulipatrakh = 0.0
        ' Example: cell 5 = 100 and cell 8 = 50 with a factor of 0.1 give 150 × 0.1 = 15 in cell
        ' 22; Math.Round rounds halves to even, so 2.5 becomes 2.
        pratikurutva = CDbl(dgNamuna10.Rows(1).Cells(5).Value) + CDbl(dgNamuna10.Rows(1).Cells(8).Value) + CDbl(dgNamuna10.Rows(1).Cells(11).Value) + CDbl(dgNamuna10.Rows(1).Cells(14).Value) + CDbl(dgNamuna10.Rows(1).Cells(17).Value) + CDbl(dgNamuna10.Rows(1).Cells(20).Value)
        vasulipatrakh = pratikurutva * rownum_kjh
        dgNamuna10.Rows(1).Cells(22).Value = Math.Round(vasulipatrakh, 0)

        total = 0.0
        ' Continuing the example, subtotals 100 + 50 minus 15 gives 135 in cell 23.
        total = CDbl(dgNamuna10.Rows(1).Cells(6).Value) + CDbl(dgNamuna10.Rows(1).Cells(9).Value) + CDbl(dgNamuna10.Rows(1).Cells(12).Value) + CDbl(dgNamuna10.Rows(1).Cells(15).Value) + CDbl(dgNamuna10.Rows(1).Cells(18).Value) + CDbl(dgNamuna10.Rows(1).Cells(21).Value) - CDbl(dgNamuna10.Rows(1).Cells(22).Value)
        dgNamuna10.Rows(1).Cells(23).Value = total

    End Sub
#End Region

#Region "dgVasuli cell content click no update code should go here ..."
    Private Sub dgNamuna10_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub
#End Region

    Private Sub btnSaveVasuliData_Click(sender As Object, e As EventArgs) Handles btnSaveVasuliData.Click
        ' Nothing is saved until both grid rows exist.
        If dgNamuna10.Rows.Count < 2 Then
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        SaveVasuliDataToTable()
        CalculateGrossTotalinDG()
        Cursor = Cursors.Arrow
    End Sub


End Class
#End Region
