''' <summary>
''' दाखला पावती: the fee receipt for a certificate. Every certificate form logs its fee in
''' tblDakhlaRegister through AddDakhlaRegister; this form lists those entries and prints the one
''' picked. Print hands frmReport the query in lblSql and ReportMode "Receipt".
''' </summary>
Public Class frmReceipt
    Private Sub frmReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three lists are filled by the same ordered query, so one index points to the same row
        ' in each.
        Dim str As String = "Select * from tblDakhlaRegister order by id asc"
        Call AddItemsToListBox(str, lstName, "RegName")
        Call AddItemsToListBox(str, lstCode, "RegDakhlaNo")
        Call AddItemsToListBox(str, lstID, "id")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' frmReport copies the register row by position into dsIndex.tblReceipt. The entry printed
        ' is the one last picked in lstName.
        lblSql.Text = "Select * from tblDakhlaRegister where ID=" & lblID.Text & ""
        ReportMode = "Receipt"
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        frmReport.Show()
    End Sub

    Private Sub lstName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstName.SelectedIndexChanged
        If lstName.Items.Count > 0 Then
            lstCode.SelectedIndex = lstName.SelectedIndex
            lstID.SelectedIndex = lstName.SelectedIndex
            If lstName.Text = "" Then
                Exit Sub
            End If
            lblID.Text = CStr(lstID.Items(lstID.SelectedIndex))
        End If
    End Sub

    Private Sub lstCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCode.SelectedIndexChanged
        If lstName.Text = "" Then
            Exit Sub
        End If
        If lstCode.Items.Count > 0 Then
            ' lblID is updated through the lstName handler that this assignment fires.
            lstName.SelectedIndex = lstCode.SelectedIndex
        End If
    End Sub
End Class
