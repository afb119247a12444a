' Runs a property application form. On load, it fills the construction-type drop-down and two
' district drop-downs through a query helper and sets default selections. Pressing Enter in the
' second side box appends the current construction type and both side values to three parallel
' list boxes. The build button then calls BuildTable and then SetOption.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports ClosedXML.Excel

Partial Public Class FrmApplicationForm
    Inherits System.Windows.Forms.Form


    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BTNEXIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEXIT.Click
        Me.Close()
    End Sub

    Private Sub Panel22_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub FrmApplicationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AddItemsToComboBox("Select * from tblConstructionRate", cmbConstructionType, "Rate_PropertyDescription")

        ' The property number is copied once at load, so later edits to the serial number are not
        ' carried over.
        txtPropNo.Text = txtSrNo.Text

        AddItemsToComboBox("Select * from tblDistrictMaster", cmbDistrict, "District_Name")
        AddItemsToComboBox("Select * from tblDistrictMaster", cmbDistrict1, "District_Name")

        ' Index 1 is the second entry, so each of these combos must already hold at least two
        ' items or the assignment throws.
        cmbWaterConnection.SelectedIndex = 1
        cmbLatrin.SelectedIndex = 1
    End Sub

    Private Sub txtConstructionTypeSide2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConstructionTypeSide2.KeyPress
        ' ChrW(13) is the carriage return sent by the Enter key.
        If e.KeyChar = ChrW(13) Then
            ' The three lists are appended together, so the same index in each describes one row;
            ' no check stops blank values from being added.
            lstConstructionType1.Items.Add(cmbConstructionType.Text)
            lstConstructionTypeSide1.Items.Add(txtConstructionTypeSide1.Text)
            lstConstructionTypeSide2.Items.Add(txtConstructionTypeSide2.Text)

            Beep()
        End If
    End Sub


    Private Sub txtConstructionTypeSide2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub btnBuildTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuildTable.Click

        BuildTable()
        SetOption()

    End Sub

End Class
