Imports System.Data.OleDb

Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form opens on the panchayat chosen at start (as frmNamuna9 does), with its villages in
    ''' both village lists, and ready for a new entry.
    ''' </summary>
    Private Sub FrmApplicationFormNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbDistrict.Text = frmSplash.lblDistrict.Text
        cmbTaluka.Text = frmSplash.lblTaluka.Text
        cmbGram.Text = frmSplash.lblGram.Text
        cmbDistrict1.Text = frmSplash.lblDistrict.Text
        cmbTaluka1.Text = frmSplash.lblTaluka.Text
        cmbGram1.Text = frmSplash.lblGram.Text

        txtSun1.Text = frmSplash.txtSun1.Text
        txtSun2.Text = frmSplash.txtSun2.Text

        varGram = EncodeString(cmbGram.Text.ToString)
        VarTaluka = EncodeString(cmbTaluka.Text.ToString)
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram order by Village_ID asc", cmbVillage, "Village_Name", True)
        cmbVillage1.Items.Clear()
        For i = 0 To cmbVillage.Items.Count - 1
            cmbVillage1.Items.Add(cmbVillage.Items(i))
        Next
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
            cmbVillage1.SelectedIndex = 0
        End If

        ' The combo index is the Rate_ID less one (CheckKaracheDar), so the kinds are listed in
        ' Rate_ID order.
        AddItemsToComboBox("Select * from tblConstructionRate order by Rate_ID asc", cmbConstructionType, "Rate_PropertyDescription")

        tmpStartingNumber = Val(CheckFieldData("tblConfig", "Setting_StartingNumber", " where Setting_ID=1"))
        tmpcuryr = Year(Date.Now)
        ' Construction years, this year first (the entry code picks item 0); a short entry is
        ' taken as an age (txtConYear_LostFocus).
        txtConYear.Items.Clear()
        For y As Integer = tmpcuryr To tmpcuryr - 100 Step -1
            txtConYear.Items.Add(y)
        Next

        Call Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Builds the tax table for the entry on the form and adds its location to the masters, as
    ''' SaveButtonFunction2023 does before saving.
    ''' </summary>
    Private Sub btnBuildTable_Click(sender As Object, e As EventArgs) Handles btnBuildTable.Click
        BuildTbl3()
        SetOption()
    End Sub

    ''' <summary>
    ''' The tax table of a tower (Manora) entry.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        BuildManoraDetails()
    End Sub

    Private Sub lstConstructionType1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles lstConstructionType1.KeyPress
        ' Backspace removes the selected construction row from every list, as the remove button
        ' does.
        If e.KeyChar = ChrW(Keys.Back) Then
            btnRemoveItemsImg_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The construction lists are parallel, so the sides follow the selected row.
    ''' </summary>
    Private Sub lstConstructionType1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstConstructionType1.SelectedIndexChanged
        lstConstructionTypeSide1.SelectedIndex = lstConstructionType1.SelectedIndex
        lstConstructionTypeSide2.SelectedIndex = lstConstructionType1.SelectedIndex
    End Sub

    ''' <summary>
    ''' Lists every live entry of the village chosen on the search panel, as txtSearch_KeyUp lists
    ''' the matches of the typed text.
    ''' </summary>
    Private Sub btnSearch_Click_1(sender As Object, e As EventArgs) Handles btnSearch.Click
        cmbList.Items.Clear()
        cmbsr.Items.Clear()
        lstCode.Items.Clear()
        Dim inc As Integer = 0
        Dim strSQL As String = "Select * from tblApplicationNew where App_Village=@tmpVillage and App_IsDeleted=No order by App_SrNo Asc"
        ConnectToDatabase()
        Dim Cmd As New OleDbCommand(strSQL, cnn)
        Cmd.Parameters.AddWithValue("@tmpVillage", cmbVillage1.Text)
        Dim Mydr As OleDbDataReader = Cmd.ExecuteReader
        While Mydr.Read
            cmbList.Items.Add(Mydr.Item("App_Name"))
            cmbsr.Items.Add(Mydr.Item("App_srno"))
            lstCode.Items.Add(Mydr.Item("ID"))
            inc = inc + 1
        End While
        Mydr.Close()
        lblTotalRecords.Text = inc
    End Sub

    ''' <summary>
    ''' cmbList, cmbsr and lstCode are filled in one pass, so one index is one entry in all three;
    ''' picking a name loads that entry.
    ''' </summary>
    Private Sub cmbList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbList.SelectedIndexChanged
        If cmbList.SelectedIndex = -1 Then Exit Sub
        cmbsr.SelectedIndex = cmbList.SelectedIndex
        lstCode.SelectedIndex = cmbList.SelectedIndex
        ' An entry on the form is changed with Update, not saved again. SearchRecord turns both
        ' off again for a user who is not admin.
        btnSaveImg.Enabled = False
        btnUpdateImg.Enabled = True
        SearchRecord()
    End Sub

    ''' <summary>
    ''' Marks the entry on the form deleted (App_IsDeleted), as the old form's delete does; the
    ''' searches leave it out from then on.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If cmbList.SelectedIndex = -1 Then Exit Sub
        Dim idx As Integer = cmbList.SelectedIndex
        Dim Query As String = "Update tblApplicationNew set App_IsDeleted=Yes where App_SrNo=@tmpSrNo and App_Village=@tmpVillage and id=@tmpID"
        ConnectToDatabase()
        Dim cmd As New OleDbCommand(Query, cnn)
        ' Bound by position: serial, village, id.
        With cmd.Parameters
            .Add(New OleDbParameter("@tmpSrNo", cmbsr.Items(idx)))
            .Add(New OleDbParameter("@tmpVillage", cmbVillage1.Text))
            .Add(New OleDbParameter("@tmpID", lstCode.Items(idx)))
        End With
        cmd.ExecuteNonQuery()
        DisconnectDatabase()
        Beep()

        ' The three lists keep one index per entry, so the entry leaves all three.
        cmbList.Items.RemoveAt(idx)
        cmbsr.Items.RemoveAt(idx)
        lstCode.Items.RemoveAt(idx)
        lblTotalRecords.Text = cmbList.Items.Count
        Call Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Prints the Namuna 8 extracts of the village, serial numbers txtFrom to txtTo when a range is
    ''' typed, else all of them.
    ''' </summary>
    Private Sub btnPrintRange_Click(sender As Object, e As EventArgs) Handles btnPrintRange.Click
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None

        VarVillage = cmbVillage.Text
        If Val(txtFrom.Text) = 0 And Val(txtTo.Text) = 0 Then
            lblSql.Text = "Select * from tblApplicationNEw where App_Village=@VarVillage and App_IsDeleted=No order by App_SrNo asc"
        Else
            lblSql.Text = "Select * from tblApplicationNEw where App_SrNo>=" & Val(txtFrom.Text).ToString(Globalization.CultureInfo.InvariantCulture) & " and App_SrNo<=" & Val(txtTo.Text).ToString(Globalization.CultureInfo.InvariantCulture) & " and App_Village=@VarVillage and App_IsDeleted=No order by App_SrNo asc"
        End If
        ReportMode = "Summery New 2023"
        tmpPrintName = txtNAme.Text
        frmReport.Show()
    End Sub

    Private Sub BTNEXIT_Click(sender As Object, e As EventArgs) Handles BTNEXIT.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The depreciation rate (percentage of the value kept) of the entry being added: its age is
    ''' counted from the year in txtConYear, as btnAddItems_Click counts it. The second argument
    ''' is 0 at every call.
    ''' </summary>
    Private Function checkAndSetGhasaraRate(ConstType As String, tmpIndex As Integer) As Double
        Return GhasaraRateForAge(ConstType, Math.Abs(tmpcuryr - Val(txtConYear.Text)))
    End Function

    ''' <summary>
    ''' The depreciation rate of construction row rowIndex, whose age is in lstConstTotalYear.
    ''' </summary>
    Private Function checkAndSetGhasaraRate1(ConstType As String, rowIndex As Integer) As Double
        Return GhasaraRateForAge(ConstType, Val(lstConstTotalYear.Items(rowIndex)))
    End Function

    ''' <summary>
    ''' tblGhasaraMaster holds the age bands ("from-to" years, from included) with two value
    ''' columns; the kind's Rate_GhasaraRateCol says which one (2 = Ghasara_Value2, otherwise
    ''' Ghasara_Value1). An age past the last band takes the last band. No band: 100, nothing off.
    ''' </summary>
    Private Function GhasaraRateForAge(ConstType As String, ConstAge As Double) As Double
        Dim tmpCol As String = "Ghasara_Value1"
        If Val(CheckFieldDataWithVar("tblConstructionRate", "Rate_GhasaraRateCol", " where Rate_PropertyDescription=@tmpVar1", ConstType, Nothing)) = 2 Then
            tmpCol = "Ghasara_Value2"
        End If

        Dim tmpRate As Double = 100
        ConnectToDatabase()
        Using cmd As New OleDbCommand("Select * from tblGhasaraMaster order by Ghasara_DurationID asc", cnn)
            Using dr As OleDbDataReader = cmd.ExecuteReader
                While dr.Read
                    If Not IsDBNull(dr(tmpCol)) Then tmpRate = dr(tmpCol)
                    Dim tmpBand() As String = dr("Ghasara_Duration").ToString.Split("-"c)
                    If tmpBand.Length = 2 AndAlso ConstAge >= Val(tmpBand(0)) AndAlso ConstAge < Val(tmpBand(1)) Then Exit While
                End While
            End Using
        End Using
        Return tmpRate
    End Function

End Class
