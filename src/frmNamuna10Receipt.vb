''' <summary>
''' Takes a tax receipt for the person named on the form and totals each tax as pending plus
''' current, with dand added for ghar. It inserts the receipt into one of two OleDb tables and then
''' lowers the matching amounts in the selected row of frmNamuna9.dg1. The LostFocus handlers and
''' the image save buttons all go through CalcTotalFromTWOTxtBox, which also overwrites blank or
''' non-numeric inputs with 0 so that later CDbl conversions read numbers. Ghar, diwa and arogya are
''' saved together and followed by subUpdateDGNormal(False), while pani is saved alone and followed
''' by subUpdateDGNormal(True). Both paths read frmNamuna9's village combo and the row index held in
''' its lblRowIndex.
''' </summary>
Public Class frmNamuna10Receipt

    ''' <summary>
    ''' Hidden box passed as the third addend for diwa, arogya and pani, which have no dand box;
    ''' load sets it to 0 so those totals are just pending plus current.
    ''' </summary>
    Dim tmpTxtBox As New TextBox

#Region "CalculateTotal"
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sums three boxes into txtBoxTotal and writes the cleaned values back into the input boxes;
    ''' for example "120", "abc" and "15" leave txtBox2 showing 0 and the total showing 135. Any
    ''' exception is swallowed, so the total keeps its previous text.
    ''' </summary>
    Private Sub CalcTotalFromTWOTxtBox(ByVal txtBox1 As TextBox, ByVal txtBox2 As TextBox, ByVal txtBoxTotal As TextBox, ByVal txtBox3 As TextBox)
        ' Blank boxes are set to 0 before the numeric check; the third box only gets the IsNumeric
        ' check, which also turns a blank into 0 because IsNumeric of an empty string is False.
        Try
            'if null then initialize to 0
            If String.IsNullOrEmpty(txtBox1.Text) = True Then
                txtBox1.Text = 0
            End If
            If String.IsNullOrEmpty(txtBox2.Text) = True Then
                txtBox2.Text = 0
            End If

            'if existing value in txtbox is not a number then initilize it to 0

            If IsNumeric(txtBox1.Text) = False Then
                txtBox1.Text = 0
            End If
            If IsNumeric(txtBox2.Text) = False Then
                txtBox2.Text = 0
            End If
            'if existing value in txtbox is not a number then initilize it to 0
            If IsNumeric(txtBox3.Text) = False Then
                txtBox3.Text = 0
            End If


            ' The Double sum is assigned to Text and converted to its string form, so 120 + 0 + 15
            ' shows "135".
            txtBoxTotal.Text = CDbl(txtBox1.Text) + CDbl(txtBox2.Text) + CDbl(txtBox3.Text)


        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtPendingGhar1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPendingGhar1.LostFocus
        ' The ghar total uses txtDand1 as its third addend, and the same call is made from both
        ' ghar boxes and from txtDand1, so leaving any of them refreshes it.
        CalcTotalFromTWOTxtBox(txtPendingGhar1, txtChaluGhar1, txtTotalGhar1, txtDand1)
    End Sub

    Private Sub txtChaluGhar1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChaluGhar1.LostFocus
        CalcTotalFromTWOTxtBox(txtPendingGhar1, txtChaluGhar1, txtTotalGhar1, txtDand1)
    End Sub

    Private Sub txtPendingDiwa1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPendingDiwa1.LostFocus
        ' Diwa total is recomputed from both its pending and current boxes with the zero hidden
        ' box as the third addend.
        CalcTotalFromTWOTxtBox(txtPendingDiwa1, txtChaluDiwa1, txtTotalDiwa1, tmpTxtBox)
    End Sub

    Private Sub txtChaluDiwa1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChaluDiwa1.LostFocus
        CalcTotalFromTWOTxtBox(txtPendingDiwa1, txtChaluDiwa1, txtTotalDiwa1, tmpTxtBox)
    End Sub

    Private Sub txtPendingArogya1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPendingArogya1.LostFocus
        ' Arogya total is recomputed here and again from the current arogya box below.
        CalcTotalFromTWOTxtBox(txtPendingArogya1, txtChaluArogya1, txtTotalArogya1, tmpTxtBox)
    End Sub

    Private Sub txtPendingPani1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPendingPani1.LostFocus
        ' Pani total is also recomputed from the txtChaluPani1 handler further down.
        CalcTotalFromTWOTxtBox(txtPendingPani1, txtChaluPani1, txtTotalPani1, tmpTxtBox)
    End Sub

    ''' <summary>
    ''' Runs when the box loses focus, so a cleared box is set to 0 only after the clerk leaves it.
    ''' </summary>
    Private Sub txtChaluArogya1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChaluArogya1.LostFocus
        CalcTotalFromTWOTxtBox(txtPendingArogya1, txtChaluArogya1, txtTotalArogya1, tmpTxtBox)
    End Sub

#End Region

#Region "Save General Tax Namuna 10 Receipt"

    'SAVE GHAR
    Private Sub btnSaveGhar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGhar.Click

        ' The insert runs first; if it throws, for example from CDbl on a non-numeric amount or
        ' from the database, the exception leaves this handler and the grid update below is
        ' skipped.
        SaveGeneralTaxReceipt()

        subUpdateDGNormal(False)


    End Sub

    ''' <summary>
    ''' Inserts one row into tblNamuna10Receipt holding all three tax groups; the id comes from
    ''' CheckTotalRecords run on the same query the load handler uses for txtReceiptNo.
    ''' </summary>
    Private Sub SaveGeneralTaxReceipt()

        Dim str As String = ""
        Dim ReceiptID As Integer

        ReceiptID = CheckTotalRecords("Select * from tblNamuna10Receipt", "tblNamuna10Receipt")


        Dim cmd As OleDb.OleDbCommand = Nothing


        'FindMyPropNo
        Dim tmpDate As Date = dtDate.Value.Date
        ' The village is taken from frmNamuna9's combo and assigned to VarVillage, which is
        ' declared outside this class, not to a local.
        VarVillage = frmNamuna9.cmbVillage.Text
        Dim tmpName As String = txtName.Text


        ' The serial number is looked up by the applicant name in txtName; if the lookup gives
        ' Nothing, the SrNo parameter falls back to an empty string.
        Dim N9App_SrNo As String = CheckFieldDataWithVar("tblApplicationNew", "App_SrNo", " where App_Name=@TmpVar1", txtName.Text, Nothing)


        ' ReceiptID is concatenated into the SQL as a number, while every other value goes through
        ' parameters.
        str = "Insert into tblNamuna10Receipt(Receipt_ID,Receipt_Date,Receipt_VillageName,Receipt_FinYear,Receipt_Name,Receipt_SrNo,Receipt_PropNo,Receipt_PendingGhar,Receipt_ChaluGhar,Receipt_TotalGhar,Receipt_PendingDiwa,Receipt_ChaluDiwa,Receipt_TotalDiwa,Receipt_PendingArogya,Receipt_ChaluArogya,Receipt_TotalArogya)values(" & ReceiptID & ",@tmpDate,@VarVillage,@FinYear,@tmpName,@SrNo,@PropNo,@PendingGhar,@ChaluGhar,@TotalGhar,@PendingDiwa,@ChaluDiwa,@TotalDiwa,@PendingArogya,@ChaluArogya,@TotalArogya)"

        ConnectToDatabase()
        cmd = New OleDb.OleDbCommand(str, cnn)

        ' OleDb binds parameters by position, not by name, so the Add order must match the
        ' placeholder order in the SQL text; reordering either one shifts values into the wrong
        ' columns.
        With cmd.Parameters
            .Add(New OleDb.OleDbParameter("@tmpDate", tmpDate))
            .Add(New OleDb.OleDbParameter("@VarVillage", VarVillage))
            ' If(FinYEar, "") replaces Nothing with an empty string so the parameter always has a
            ' value.
            .Add(New OleDb.OleDbParameter("@FinYear", If(FinYEar, "")))
            .Add(New OleDb.OleDbParameter("@tmpName", tmpName))
            .Add(New OleDb.OleDbParameter("@SrNo", If(N9App_SrNo, "")))
            .Add(New OleDb.OleDbParameter("@PropNo", txtPropNo.Text))
            ' CDbl throws on text that is not a number; the totals routine normally has already
            ' replaced such text in these boxes with 0.
            .Add(New OleDb.OleDbParameter("@PendingGhar", CDbl(txtPendingGhar1.Text)))
            .Add(New OleDb.OleDbParameter("@ChaluGhar", CDbl(txtChaluGhar1.Text)))
            .Add(New OleDb.OleDbParameter("@TotalGhar", CDbl(txtTotalGhar1.Text)))
            .Add(New OleDb.OleDbParameter("@PendingDiwa", CDbl(txtPendingDiwa1.Text)))
            .Add(New OleDb.OleDbParameter("@ChaluDiwa", CDbl(txtChaluDiwa1.Text)))
            .Add(New OleDb.OleDbParameter("@TotalDiwa", CDbl(txtTotalDiwa1.Text)))
            .Add(New OleDb.OleDbParameter("@PendingArogya", CDbl(txtPendingArogya1.Text)))
            .Add(New OleDb.OleDbParameter("@ChaluArogya", CDbl(txtChaluArogya1.Text)))
            .Add(New OleDb.OleDbParameter("@TotalArogya", CDbl(txtTotalArogya1.Text)))
        End With
        cmd.ExecuteNonQuery()
        ' The message is reached only when ExecuteNonQuery returns without an exception.
        MsgBox("Saved sucessfully!")


    End Sub
#End Region

#Region "SavePaniTax"
    ''' <summary>
    ''' Shows the CheckTotalRecords result for tblNamuna10Receipt as the receipt number, the same
    ''' query the general save uses for Receipt_ID; the water save queries a different table.
    ''' </summary>
    Private Sub frmNamuna10Receipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intReceiptDetailsCount As Integer = CheckTotalRecords("Select * from tblNamuna10Receipt", "tblNamuna10Receipt")
        txtReceiptNo.Text = intReceiptDetailsCount
        ' Sets the hidden addend to 0 so it adds nothing to diwa, arogya and pani totals.
        tmpTxtBox.Text = 0
    End Sub
    Private Sub btnSavePani_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePani.Click
        ' As with ghar, the grid is changed only after the insert returns without an exception.
        SavePaniTaxReceipt()

        subUpdateDGNormal(True)


    End Sub

    ''' <summary>
    ''' Same pattern as the general save but for tblNamuna10WaterReceipt, with the id taken from
    ''' that table and the connection type read from App_WaterConnection.
    ''' </summary>
    Private Sub SavePaniTaxReceipt()

        Dim str As String = ""
        Dim ReceiptID As Integer

        ReceiptID = CheckTotalRecords("Select * from tblNamuna10WaterReceipt", "tblNamuna10WaterReceipt")


        Dim cmd As OleDb.OleDbCommand = Nothing


        'FindMyPropNo
        Dim tmpDate As Date = dtDate.Value.Date
        VarVillage = frmNamuna9.cmbVillage.Text
        Dim tmpName As String = txtName.Text

        Dim N9App_SrNo As String = CheckFieldDataWithVar("tblApplicationNew", "App_SrNo", " where App_Name=@tmpVar1", tmpName, Nothing)
        ' Both lookups are keyed only on the name; when nothing matches, the If(..., "") fallbacks
        ' below store empty strings.
        Dim N9PaniType As String = CheckFieldDataWithVar("tblApplicationNew", "App_WaterConnection", " where App_Name=@tmpVar1", tmpName, Nothing)


        str = "Insert into tblNamuna10WaterReceipt(Receipt_ID,Receipt_Date,Receipt_VillageName,Receipt_FinYear,Receipt_Name,Receipt_SrNo,Receipt_PropNo,Receipt_PendingPani,Receipt_ChaluPani,Receipt_TotalPani,Receipt_PaniType)values(" & ReceiptID & ",@tmpDate,@VarVillage,@FinYear,@tmpName,@SrNo,@PropNo,@PendingPani,@ChaluPani,@TotalPani,@PaniType)"

        ConnectToDatabase()
        cmd = New OleDb.OleDbCommand(str, cnn)

        With cmd.Parameters
            .Add(New OleDb.OleDbParameter("@tmpDate", tmpDate))
            .Add(New OleDb.OleDbParameter("@VarVillage", VarVillage))
            .Add(New OleDb.OleDbParameter("@FinYear", If(FinYEar, "")))
            .Add(New OleDb.OleDbParameter("@tmpName", tmpName))
            .Add(New OleDb.OleDbParameter("@SrNo", If(N9App_SrNo, "")))
            .Add(New OleDb.OleDbParameter("@PropNo", txtPropNo.Text))
            ' Pani amounts are passed as box text rather than converted with CDbl, so the provider
            ' converts them to the column types.
            .Add(New OleDb.OleDbParameter("@PendingPani", txtPendingPani1.Text))
            .Add(New OleDb.OleDbParameter("@ChaluPani", txtChaluPani1.Text))
            .Add(New OleDb.OleDbParameter("@TotalPani", txtTotalPani1.Text))
            .Add(New OleDb.OleDbParameter("@PaniType", If(N9PaniType, "")))
        End With
        cmd.ExecuteNonQuery()
        MsgBox("Saved sucessfully!")


    End Sub


#End Region

#Region "Print PANI"
    Private Sub txtPendingPani1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPendingPani1.TextChanged

    End Sub
    Private Sub txtChaluPani1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChaluPani1.LostFocus
        ' Leaving the current pani box recomputes the pani total.
        CalcTotalFromTWOTxtBox(txtPendingPani1, txtChaluPani1, txtTotalPani1, tmpTxtBox)
    End Sub

    Private Sub txtChaluPani1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChaluPani1.TextChanged

    End Sub
#End Region

#Region "Print GHar"
    Private Sub btnPrintGhar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintGhar.Click
        ' The report form is shown as a borderless child filling MDI; ReportMode is set before
        ' Show is called.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ReportMode = "Namuna10Receipt"
        frmReport.Show()
    End Sub
#End Region

    ''' <summary>
    ''' Applies a saved receipt to the dg1 row whose index is in frmNamuna9.lblRowIndex.Text;
    ''' PaniTrue picks which cells are lowered, and cell 18 is recomputed in both cases.
    ''' </summary>
    Private Sub subUpdateDGNormal(PaniTrue As Boolean)
        Dim tmp1, tmp2, tmp3, tmp4, tmp5, tmp6 As Double
        If PaniTrue = False Then

            ' Within each group the old cell values are read before any of that group's cells are
            ' written, so each subtraction starts from the value held before this receipt.
            Dim tmpOldValueGharMagni, tmpOldValueDiwaMagni, tmpOldValueArogyaMagni As Double
            Dim tmpOldValueGharChalu, tmpOldValueDiwaChalu, tmpOldValueArogyaChalu As Double
            Dim tmpOldValueGharDand, tmpOldValueDiwaDand, tmpOldValueArogyaDand As Double


            'assing old values
            tmpOldValueGharMagni = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(3).Value
            tmpOldValueGharDand = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(4).Value
            tmpOldValueGharChalu = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(5).Value
            tmpOldValueArogyaMagni = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(6).Value

            'GHAR
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(3).Value = tmpOldValueGharMagni - CDbl(txtPendingGhar1.Text)
            ' Cell 3 loses the pending amount just above, for example 500 - 200 leaves 300; cells
            ' 5, 4 and 6 are lowered by the current, dand and total ghar boxes.
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(5).Value = tmpOldValueGharChalu - CDbl(txtChaluGhar1.Text)
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(4).Value = tmpOldValueGharDand - CDbl(txtDand1.Text)
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(6).Value = tmpOldValueArogyaMagni - CDbl(txtTotalGhar1.Text)

            'DIWA
            tmpOldValueDiwaMagni = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(7).Value
            tmpOldValueDiwaDand = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(8).Value
            tmpOldValueDiwaChalu = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(9).Value

            'DIWA
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(7).Value = tmpOldValueDiwaMagni - CDbl(txtPendingDiwa1.Text)
            ' Cells 7, 8 and 9 are lowered by the diwa pending, current and total boxes, in that
            ' order.
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(8).Value = tmpOldValueDiwaDand - CDbl(txtChaluDiwa1.Text)
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(9).Value = tmpOldValueDiwaChalu - CDbl(txtTotalDiwa1.Text)

            'ARogya
            tmpOldValueArogyaMagni = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(10).Value
            tmpOldValueArogyaDand = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(11).Value
            tmpOldValueArogyaChalu = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(12).Value
            'ArogyaT
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(10).Value = tmpOldValueArogyaMagni - CDbl(txtPendingArogya1.Text)
            ' Cells 10, 11 and 12 are lowered by the arogya pending, current and total boxes, in
            ' that order.
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(11).Value = tmpOldValueArogyaDand - CDbl(txtChaluArogya1.Text)
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(12).Value = tmpOldValueArogyaChalu - CDbl(txtTotalArogya1.Text)


        Else
            ' Pani branch lowers cells 13, 14 and 15 by the pending, current and total pani boxes.
            Dim tmpOldValuePaniMagni, tmpOldValuePaniChalu, tmpOldValuePaniTotal As Double

            'PANI
            tmpOldValuePaniMagni = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(13).Value
            tmpOldValuePaniChalu = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(14).Value
            tmpOldValuePaniTotal = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(15).Value

            'PANI
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(13).Value = tmpOldValuePaniMagni - CDbl(txtPendingPani1.Text)
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(14).Value = tmpOldValuePaniChalu - CDbl(txtChaluPani1.Text)
            frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(15).Value = tmpOldValuePaniTotal - CDbl(txtTotalPani1.Text)
        End If
        'same for all
        tmp1 = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(6).Value
        tmp2 = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(9).Value
        tmp3 = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(12).Value
        tmp4 = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(17).Value
        tmp5 = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(16).Value
        tmp6 = frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(15).Value
        ' Cell 18 becomes the sum of cells 6, 9, 12, 15, 16 and 17 after the subtractions; for
        ' example 100 + 50 + 20 + 30 + 0 + 10 = 210.
        frmNamuna9.dg1.Rows(CInt(frmNamuna9.lblRowIndex.Text)).Cells(18).Value = tmp1 + tmp2 + tmp3 + tmp4 + tmp5 + tmp6

    End Sub

    Private Sub btnPrintPani_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPani.Click

        ' Same display steps as the ghar print, but ReportMode selects the pani report.
        ReportMode = "Namuna10ReceiptWithPani"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub txtPendingGhar1_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPendingGhar1.ParentChanged

    End Sub

    Private Sub txtPendingGhar1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPendingGhar1.TextChanged

    End Sub

    Private Sub txtDand1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDand1.LostFocus
        ' Leaving txtDand1 refreshes the ghar total, since dand is its third addend.
        CalcTotalFromTWOTxtBox(txtPendingGhar1, txtChaluGhar1, txtTotalGhar1, txtDand1)
    End Sub

    Private Sub txtDand1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDand1.TextChanged

    End Sub

    Private Sub txtPendingDiwa1_MarginChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPendingDiwa1.MarginChanged

    End Sub

    Private Sub txtPendingDiwa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPendingDiwa1.TextChanged

    End Sub

    Private Sub txtChaluDiwa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChaluDiwa1.TextChanged

    End Sub

    Private Sub txtTotalDiwa1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalDiwa1.TextChanged

    End Sub

    Private Sub txtPendingArogya1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPendingArogya1.TextChanged

    End Sub

    Private Sub txtTotalGhar1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalGhar1.TextChanged

    End Sub

    Private Sub txtChaluGhar1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChaluGhar1.TextChanged

    End Sub

    Private Sub btnSaveGharImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGharImg.Click
        ' All three totals are recomputed before saving so the stored totals match the boxes even
        ' if no LostFocus ran after the last edit.
        CalcTotalFromTWOTxtBox(txtPendingGhar1, txtChaluGhar1, txtTotalGhar1, txtDand1)
        CalcTotalFromTWOTxtBox(txtPendingDiwa1, txtChaluDiwa1, txtTotalDiwa1, tmpTxtBox)
        CalcTotalFromTWOTxtBox(txtPendingArogya1, txtChaluArogya1, txtTotalArogya1, tmpTxtBox)
        btnSaveGhar_Click(sender, e)
    End Sub

    Private Sub btnPrintGharImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintGharImg.Click
        ' The image buttons pass their sender and arguments straight to the matching text-button
        ' handlers.
        btnPrintGhar_Click(sender, e)
    End Sub

    Private Sub btnSavePaniImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePaniImg.Click
        ' The pani total is recomputed before the pani save for the same reason as the ghar image
        ' button.
        CalcTotalFromTWOTxtBox(txtPendingPani1, txtChaluPani1, txtTotalPani1, tmpTxtBox)
        btnSavePani_Click(sender, e)
    End Sub

    Private Sub btnPrintPaniImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPaniImg.Click
        btnPrintPani_Click(sender, e)
    End Sub

    Private Sub btnExitImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitImg.Click
        btnExit_Click(sender, e)
    End Sub
End Class
