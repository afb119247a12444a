' The form loads one village's property records from tblApplicationNew into the grid dg1 and
' exports that grid to an .xlsx worksheet with ClosedXML. On load the village combo box is filled
' and its first entry is selected. Clicking PictureBox1 refills the grid through AddDataToGrid,
' which uses the connection cnn opened by ConnectToDatabase and closes it after reading. The
' btnDeleteImg handler passes the grid's current rows to CreateExcelWorkbook, which reads grid
' cells 1 to 6 by position, so the grid's column order must match the SELECT column order.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports ClosedXML.Excel


Public Class FrmNamuna8TaxRegister
    ''' <summary>
    ''' Replaces the grid contents with the chosen village's rows in ascending id order. A blank
    ''' village exits before Rows.Clear, so the rows already shown stay in place.
    ''' </summary>
    Private Sub AddDataToGrid()
        If cmbVillage.Text.Trim = "" Then Exit Sub

        Dim strSQL As String = ""
        Dim oleDBCmd As OleDbCommand = Nothing
        Dim oleDBReader As OleDbDataReader

        dg1.Rows.Clear()

        Dim tmpVillage As String = cmbVillage.Text
        ' OleDb binds parameters by position, so the single Add below fills the single placeholder
        ' whatever its name.
        strSQL = "Select  App_SrNo,App_PropertyNo,App_9,App_TotalArea,App_Name,App_BhogwatdarName,App_7 from tblApplicationNew where App_Village=@tmpVillage order by id asc"
        ConnectToDatabase()
        oleDBCmd = New OleDbCommand(strSQL, cnn)

        oleDBCmd.Parameters.Add(New OleDbParameter("@tmpVillage", tmpVillage))

        oleDBReader = oleDBCmd.ExecuteReader

        ' Seven slots, indices 0 to 6, one per selected column in SELECT order. Slot n goes into
        ' grid column n.
        Dim str(6) As Object
        Dim CountRec As Integer = 1

        Do While oleDBReader.Read
            str(0) = oleDBReader("App_SrNo")
            str(1) = oleDBReader("App_PropertyNo")
            str(2) = oleDBReader("App_9")
            str(3) = oleDBReader("App_TotalArea")
            str(4) = oleDBReader("App_Name")
            str(5) = oleDBReader("App_BhogwatdarName")
            str(6) = oleDBReader("App_7")

            CountRec += 1
            dg1.Rows.Add(str)
        Loop
        DisconnectDatabase()

        ' Fill stretches the columns across the grid width, and AllCells sizes each row height to
        ' its content.
        dg1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        dg1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

    End Sub

    Private Sub btnExitImg_Click(sender As Object, e As EventArgs) Handles btnExitImg.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The handler exports to Excel and deletes nothing. The wait cursor is reset on the empty-grid
    ''' exit and again after the export.
    ''' </summary>
    Private Sub btnDeleteImg_Click(sender As Object, e As EventArgs) Handles btnDeleteImg.Click
        Me.Cursor = Cursors.WaitCursor
        ' There are no rows when no village has been loaded or the query matched nothing. An empty
        ' grid also keeps CreateExcelWorkbook from building the range "b5:h" with a blank row
        ' number.
        If dg1.Rows.Count <= 0 Then
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        CreateExcelWorkbook()
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub dg1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg1.CellContentClick
        ' Commits any cell still in edit mode, so the export reads the edited value.
        dg1.EndEdit()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Repeats the blank check in AddDataToGrid. Clicking with no village leaves the grid
        ' unchanged.
        If cmbVillage.Text.Trim = "" Then Exit Sub
        AddDataToGrid()

    End Sub

    Private Sub FrmNamuna8TaxRegister_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting SelectedIndex to 0 needs at least one village in the list. If the query returns
        ' none, the assignment throws.
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram order by Village_ID asc", Me.cmbVillage, "Village_Name", True)
        cmbVillage.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Lays out a title in rows 2 and 3, headings in row 5, column numbers 1 to 7 in row 6, and
    ''' data from row 7, in columns B to H.
    ''' </summary>
    Private Sub CreateExcelWorkbook()
        ' The workbook is created before Try so that Finally can dispose it on every exit,
        ' including a cancelled save dialog.
        Dim wb = New XLWorkbook
        Try
        Dim tSaveFile As String = ""
        Dim wsName As String

        Dim FD1 As New SaveFileDialog
        FD1.Filter = "Excel WorkBook | *.xlsx"
        FD1.DefaultExt = "*.xlsx"
        ' The dialog result is stored only as text and is overwritten below. Cancellation is
        ' detected by an empty FileName instead.
        tSaveFile = FD1.ShowDialog
        If FD1.FileName = "" Then Exit Sub
        If FD1.FileName <> "" Then
            tSaveFile = FD1.FileName
        End If

        wsName = "Namuna8Data"
        With wb.Worksheets.Add(wsName)
            ' District, taluka and gram panchayat are read from labels on frmSplash, so that form
            ' must have them filled.
            Dim gDistrict As String = frmSplash.lblDistrict.Text
            Dim gTahsil As String = frmSplash.lblTaluka.Text
            Dim gGramPanchayat As String = frmSplash.lblGram.Text
            Dim gVillage As String = cmbVillage.Text

            ' write your data
            .Range("f1").Value = "परिशिष्ट 1"
            .Range("f1").Style.Font.FontName = "Arial Unicode Ms"
            .Range("f1").Style.Font.FontSize = "10"

            .Range("b3:h3").Merge()
            .Range("b3").Value = "गाव :- " & gVillage & ", ग्रामपंचायत :-" & gGramPanchayat &
                ", तालुका :-" & gTahsil & ", जिल्हा :-" & gDistrict
            .Range("b3").Style.Font.FontName = "Arial Unicode Ms"
            .Range("b3").Style.Font.FontSize = "14"
            .Range("b3").Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
            .Row(3).Height = 26

            .Range("b2:h2").Merge()
            .Range("b2").Value = "कर आकारणी नोंदवही (Tax Assessment Register (नमुना ८)) मधील गावठाण योजनेसाठी आवश्यक असलेला डाटा"
            .Range("b2").Style.Font.Bold = True
            .Range("b2").Style.Font.FontName = "Arial Unicode Ms"
            .Range("b2").Style.Font.FontSize = "16"
            .Range("b2").Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
            .Row(2).Height = 26

            ' Column H, rows 6 to 6000, is set to the same Kruti Dev 016 font that each H data
            ' cell gets below.
            .Range("h6:h6000").Style.Font.FontName = "Kruti Dev 016"

            .Range("B5:h5").Style.Font.Bold = True
            .Range("B5:h5").Style.Font.FontName = "Arial Unicode Ms"

            .Column("b").Width = 7
            .Column("c").Width = 18
            .Column("d").Width = 15
            .Column("e").Width = 15
            .Column("f").Width = 30
            .Column("g").Width = 30
            .Column("h").Width = 30

            .Range("b5").Value = "अ.क्र."
            .Range("c5").Value = "मालमत्ता क्रमांक"
            .Range("d5").Value = "लांबी X रुंदी"
            .Range("e5").Value = "एकूण क्षेत्रफळ"
            .Range("F5").Value = "मालकाचे नाव"
            .Range("G5").Value = "भोगवटा दाराचे नाव"
            .Range("h5").Value = "मालमत्तेचे वर्णन"

            .Range("b5:h5").Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
            .Range("b5:h5").Style.Fill.BackgroundColor = XLColor.LightGray

            .Range("b6").Value = "1"
            .Range("c6").Value = "2"
            .Range("d6").Value = "3"
            .Range("e6").Value = "4"
            .Range("F6").Value = "5"
            .Range("G6").Value = "6"
            .Range("h6").Value = "7"

            .Range("b6:h6").Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
            ' Applies the "0" format to the whole sheet first. The text cells below override it
            ' with "@".
            .Style.NumberFormat.Format = "0"
            .Range("b6:h6").Style.Font.Bold = True
            .Range("b6:h6").Style.Fill.BackgroundColor = XLColor.LightYellow

            Dim CellRow As String = ""
            Dim CellRec As String
            Dim CountRecord As Integer = 0
            For Each dr As DataGridViewRow In dg1.Rows
                ' Grid row k, counted from zero, is written to sheet row k + 7. For example, the
                ' third grid row (CountRecord 2) goes to row 9.
                CellRow = CountRecord + 7
                CellRec = "B" & CellRow
                ' Column B holds a running serial 1, 2, 3. Grid cell 0 (App_SrNo) is not exported.
                .Range(CellRec).Value = CountRecord + 1
                .Range(CellRec).Style.NumberFormat.Format = "0"
                .Range(CellRec).Style.Font.FontName = "Arial"
                .Range(CellRec).Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center

                CellRec = "C" & CellRow
                .Range(CellRec).Style.NumberFormat.Format = "@"
                .Range(CellRec).Style.Font.FontName = "Arial Unicode MS"
                .Range(CellRec).Style.Alignment.WrapText = True
                .Range(CellRec).Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                ' Only this column uses ToString. A DBNull value becomes an empty string, and a
                ' Nothing value would throw. The other columns assign the raw cell value.
                .Range(CellRec).Value = dr.Cells(1).Value.ToString

                CellRec = "D" & CellRow
                .Range(CellRec).Style.NumberFormat.Format = "@"
                .Range(CellRec).Style.Font.FontName = "Arial"
                .Range(CellRec).Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                .Range(CellRec).Value = dr.Cells(2).Value

                CellRec = "E" & CellRow
                .Range(CellRec).Style.NumberFormat.Format = "0"
                .Range(CellRec).Style.Font.FontName = "Arial"
                .Range(CellRec).Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                .Range(CellRec).Value = dr.Cells(3).Value

                CellRec = "F" & CellRow
                .Range(CellRec).Style.NumberFormat.Format = "@"
                .Range(CellRec).Style.Font.FontName = "Arial Unicode MS"
                .Range(CellRec).Style.Alignment.WrapText = True
                .Range(CellRec).Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                .Range(CellRec).Value = dr.Cells(4).Value

                CellRec = "G" & CellRow
                .Range(CellRec).Style.NumberFormat.Format = "@"
                .Range(CellRec).Style.Font.FontName = "Arial Unicode MS"
                .Range(CellRec).Style.Alignment.WrapText = True
                .Range(CellRec).Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                .Range(CellRec).Value = dr.Cells(5).Value

                CellRec = "H" & CellRow
                .Range(CellRec).Style.NumberFormat.Format = "@"
                .Range(CellRec).Style.Font.FontName = "Kruti Dev 016"
                .Range(CellRec).Style.Alignment.WrapText = True
                .Range(CellRec).Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                .Range(CellRec).Value = dr.Cells(6).Value

                CountRecord += 1
            Next

            ' CellRow still holds the last data row written. Three records give row 9, so the
            ' borders cover b5:h9.
            .Range("b5:h" & CellRow).Style.Border.OutsideBorder = XLBorderStyleValues.Thin
            .Range("b5:h" & CellRow).Style.Border.InsideBorder = XLBorderStyleValues.Thin
            .Range("b5:h" & CellRow).Style.Alignment.Vertical = XLAlignmentVerticalValues.Center
        End With

        wb.SaveAs(tSaveFile)
        MsgBox("फाईल सेव्ह करण्यात आलेली आहे, धन्यवाद!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली..")
        Finally
            ' Runs on success, on the cancel exit and on an exception. There is no Catch, so any
            ' exception still propagates to the caller.
            wb.Dispose()
        End Try
        wb = Nothing

    End Sub


End Class
