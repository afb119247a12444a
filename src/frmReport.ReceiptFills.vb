' Fills two Crystal receipt reports with text taken from other open forms, then shows the result
' in this form's viewer. Each method creates a new report instance and looks up named text objects
' in section index 4 of its definition. It writes strings read from frmNamuna10Receipt and
' frmSplash into those objects, so those controls must already hold their values when the method
' runs. Each receipt is laid out twice, with object names with and without a trailing "1", so most
' values are written twice. Page margins come from this form's margin boxes, and only when
' tmpMargin is True.
Imports CrystalDecisions.Shared
Imports System
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms


Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the receipt for the three heads Ghar, Diwa and Arogya, plus Dand. It has no Try
    ''' block, so any failed lookup, cast or number conversion goes up to the caller, and in that
    ''' case the viewer keeps whatever report it had before.
    ''' </summary>
    Private Sub FillNamuna10Receipt()
        Dim rptNamuna10Receipt As New rptNamuna10Pavti

        ' One variable is reused for every lookup. Assigning a ReportObject to a TextObject relies
        ' on implicit narrowing, so a non-text object with a matching name fails at run time with
        ' a cast error.
        Dim crName As TextObject = Nothing
        ' Every lookup in this method uses the same fixed section index 4. All objects named here
        ' must stay in that section of the report design.
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtVillageName")
        crName.Text = frmSplash.lblGram.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtName")
        crName.Text = frmNamuna10Receipt.txtName.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtGharNo")
        crName.Text = frmNamuna10Receipt.txtPropNo.Text

        ' The same frmSplash.ComboBox1 text is written to txtSun here and to txtSun1 in the second
        ' copy.
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtSun")
        crName.Text = frmSplash.ComboBox1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtBillNo")
        crName.Text = frmNamuna10Receipt.txtReceiptNo.Text

       
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingGhar")
        crName.Text = frmNamuna10Receipt.txtPendingGhar1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtChaluGhar")
        crName.Text = frmNamuna10Receipt.txtChaluGhar1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalGhar")
        crName.Text = frmNamuna10Receipt.txtTotalGhar1.Text


        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingDiwa")
        crName.Text = frmNamuna10Receipt.txtPendingDiwa1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtChaluDiwa")
        crName.Text = frmNamuna10Receipt.txtChaluDiwa1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalDiwa")
        crName.Text = frmNamuna10Receipt.txtTotalDiwa1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingArogya")
        crName.Text = frmNamuna10Receipt.txtPendingArogya1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtChaluArogya")
        crName.Text = frmNamuna10Receipt.txtChaluArogya1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalArogya")
        crName.Text = frmNamuna10Receipt.txtTotalArogya1.Text


        ' These summary totals are computed here rather than read from a form field. Each box must
        ' convert with CDbl under the current culture, and an empty box throws. For example,
        ' "100", "50" and "25" give 175.0, which is turned back into the text "175".
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalPending")
        crName.Text = CDbl(frmNamuna10Receipt.txtPendingGhar1.Text) + CDbl(frmNamuna10Receipt.txtPendingDiwa1.Text) + CDbl(frmNamuna10Receipt.txtPendingArogya1.Text)

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtTotalChalu")
        crName.Text = CDbl(frmNamuna10Receipt.txtChaluGhar1.Text) + CDbl(frmNamuna10Receipt.txtChaluDiwa1.Text) + CDbl(frmNamuna10Receipt.txtChaluArogya1.Text)
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtTotal")
        crName.Text = CDbl(frmNamuna10Receipt.txtTotalGhar1.Text) + CDbl(frmNamuna10Receipt.txtTotalDiwa1.Text) + CDbl(frmNamuna10Receipt.txtTotalArogya1.Text)

        ' The value written here is later overwritten by txtPendingGhar1's own pending amount
        ' further down, so the printed text is the pending figure, not the total.
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingGhar1")
        crName.Text = frmNamuna10Receipt.txtTotalGhar1.Text

        ' The second copy of the receipt starts here. It repeats the header fields into the
        ' objects whose names end in "1".
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtVillageName1")
        crName.Text = frmSplash.lblGram.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtName1")
        crName.Text = frmNamuna10Receipt.txtName.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtHouseNo1")
        crName.Text = frmNamuna10Receipt.txtPropNo.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtSun1")
        crName.Text = frmSplash.ComboBox1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtBlNo")
        crName.Text = frmNamuna10Receipt.txtReceiptNo.Text
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalGhar1")
        crName.Text = frmNamuna10Receipt.txtTotalGhar1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtChaluGhar1")
        crName.Text = frmNamuna10Receipt.txtChaluGhar1.Text

        ' TotalPending1 is overwritten a few steps below by the three-head pending sum, so this
        ' assignment does not survive.
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalPending1")
        crName.Text = frmNamuna10Receipt.txtTotalGhar1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingDiwa1")
        crName.Text = frmNamuna10Receipt.txtPendingDiwa1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtChaluDiwa1")
        crName.Text = frmNamuna10Receipt.txtChaluDiwa1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalDiwa1")
        crName.Text = frmNamuna10Receipt.txtTotalDiwa1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingArogya1")
        crName.Text = frmNamuna10Receipt.txtPendingArogya1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtChaluArogya1")
        crName.Text = frmNamuna10Receipt.txtChaluArogya1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalArogya1")
        crName.Text = frmNamuna10Receipt.txtTotalArogya1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalPending1")
        crName.Text = CDbl(frmNamuna10Receipt.txtPendingGhar1.Text) + CDbl(frmNamuna10Receipt.txtPendingDiwa1.Text) + CDbl(frmNamuna10Receipt.txtPendingArogya1.Text)


        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtTotalChalu1")
        crName.Text = CDbl(frmNamuna10Receipt.txtChaluGhar1.Text) + CDbl(frmNamuna10Receipt.txtChaluDiwa1.Text) + CDbl(frmNamuna10Receipt.txtChaluArogya1.Text)

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtTotal1")
        crName.Text = CDbl(frmNamuna10Receipt.txtTotalGhar1.Text) + CDbl(frmNamuna10Receipt.txtTotalDiwa1.Text) + CDbl(frmNamuna10Receipt.txtTotalArogya1.Text)

        ' Value.Date drops the time part. "dd/MMM/yyyy" gives a two-digit day, the month
        ' abbreviation for the current culture, and a four-digit year, separated by the culture's
        ' date separator.
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtDate")
        crName.Text = Format((frmNamuna10Receipt.dtDate.Value.Date), "dd/MMM/yyyy")

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtDate1")
        crName.Text = Format((frmNamuna10Receipt.dtDate.Value.Date), "dd/MMM/yyyy")

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingGhar1")
        crName.Text = frmNamuna10Receipt.txtPendingGhar1.Text

        ' The single Dand value fills both the Dand and DandTotal objects in both copies. It is
        ' not added into txtTotal or txtTotal1, whose sums cover only the three heads.
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtDand")
        crName.Text = frmNamuna10Receipt.txtDand1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtDandTotal")
        crName.Text = frmNamuna10Receipt.txtDand1.Text
        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtDand1")
        crName.Text = frmNamuna10Receipt.txtDand1.Text

        crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtDandTotal1")
        crName.Text = frmNamuna10Receipt.txtDand1.Text


        ' The four margin boxes are passed in left, top, right, bottom order, which matches the
        ' PageMargins constructor, after each is converted by ConvertInchesToTwips. When tmpMargin
        ' is not True, the report keeps the margins from its design.
        If tmpMargin = True Then
            rptNamuna10Receipt.PrintOptions.ApplyPageMargins(New PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
        End If

        ' The report is bound only after every object is filled, so the viewer renders a fully
        ' populated receipt.
        CrystalReportViewer1.ReportSource = rptNamuna10Receipt
    End Sub
    ''' <summary>
    ''' Builds the receipt for the single Pani head. Because there is only one head, the summary
    ''' totals are copied directly instead of summed, so no numeric conversion happens here.
    ''' </summary>
    Private Sub FillNamuna10ReceiptPani()
        Try
            ' The water receipt uses its own report class, but it has the same section index 4 and
            ' a matching set of object names for both copies.
            Dim rptNamuna10Receipt As New rptNamuna10PavtiPani

            Dim crName As TextObject = Nothing
            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtVillageName")
            crName.Text = frmSplash.lblGram.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtName")
            crName.Text = frmNamuna10Receipt.txtName.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtGharNo")
            crName.Text = frmNamuna10Receipt.txtPropNo.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtSun")
            crName.Text = frmSplash.ComboBox1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtBillNo")
            crName.Text = frmNamuna10Receipt.txtReceiptNo.Text
            ' The barcode text wraps the receipt number between "*0000" and "*". For example,
            ' receipt "57" becomes "*000057*". The same string goes into txtBarcode1 in the second
            ' copy.
            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtBarcode")
            crName.Text = "*0000" + frmNamuna10Receipt.txtReceiptNo.Text + "*"

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingPani")
            crName.Text = frmNamuna10Receipt.txtPendingPani1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtChaluPani")
            crName.Text = frmNamuna10Receipt.txtChaluPani1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalPani")
            crName.Text = frmNamuna10Receipt.txtTotalPani1.Text

            ' With one head, the pending, current and grand totals are just the Pani pending,
            ' Chalu and total boxes, copied as text without checking that they are numbers.
            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalPending")
            crName.Text = frmNamuna10Receipt.txtPendingPani1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtTotalChalu")
            crName.Text = frmNamuna10Receipt.txtChaluPani1.Text
            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtTotal")
            crName.Text = frmNamuna10Receipt.txtTotalPani1.Text


            ' Second copy of the water receipt. Its names end in "1", and it uses txtHouseNo1 and
            ' txtBlNo where the first copy uses txtGharNo and txtBillNo.
            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtVillageName1")
            crName.Text = frmSplash.lblGram.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtName1")
            crName.Text = frmNamuna10Receipt.txtName.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtHouseNo1")
            crName.Text = frmNamuna10Receipt.txtPropNo.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtSun1")
            crName.Text = frmSplash.ComboBox1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtBlNo")
            crName.Text = frmNamuna10Receipt.txtReceiptNo.Text
            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtBarcode1")
            crName.Text = "*0000" + frmNamuna10Receipt.txtReceiptNo.Text + "*"

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtPendingPani1")
            crName.Text = frmNamuna10Receipt.txtPendingPani1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtChaluPani1")
            crName.Text = frmNamuna10Receipt.txtChaluPani1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalPani1")
            crName.Text = frmNamuna10Receipt.txtTotalPani1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("TotalPending1")
            crName.Text = frmNamuna10Receipt.txtPendingPani1.Text

            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtTotalChalu1")
            crName.Text = frmNamuna10Receipt.txtChaluPani1.Text
            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtTotal1")
            crName.Text = frmNamuna10Receipt.txtTotalPani1.Text
            ' The date is formatted the same way as in the three-head receipt, with the time part
            ' removed.
            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtDate")
            crName.Text = Format((frmNamuna10Receipt.dtDate.Value.Date), "dd/MMM/yyyy")


            crName = rptNamuna10Receipt.ReportDefinition.Sections(4).ReportObjects.Item("txtDate1")
            crName.Text = Format((frmNamuna10Receipt.dtDate.Value.Date), "dd/MMM/yyyy")
            ' Same margin logic as the three-head receipt: the four boxes go in left, top, right,
            ' bottom order and are used only when tmpMargin is True.
            If tmpMargin = True Then
                rptNamuna10Receipt.PrintOptions.ApplyPageMargins(New PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))
            End If


            ' Binding is the last step inside the Try block. If any earlier step throws, the
            ' viewer keeps its previous report source.
            CrystalReportViewer1.ReportSource = rptNamuna10Receipt

        Catch ex As Exception

            ' The full exception text, including the stack trace, is shown to the user. The method
            ' then returns normally, so callers cannot tell that the fill failed.
            MsgBox(ex.ToString)
        End Try

    End Sub
End Class
