''' <summary>
''' Launches a family of register reports for one gram, either for a single chosen village or for
''' the whole gram. On load it encodes the gram and taluka names from the splash form into shared
''' globals and fills the village combo box. Each report handler writes its report number into
''' lblRep and sets the shared query text, mode flag and village filter. It then switches varGram
''' from its encoded to its decoded form, shows frmReport as a borderless docked MDI child, and
''' encodes varGram again. The cbAll check box chooses between the gram-wide query and the village
''' query, and keeps the combo box disabled while gram-wide is chosen.
''' </summary>
Public Class frm8ARegister
    ''' <summary>
    ''' Report 1 handler; every report handler below repeats this pattern and differs only in the
    ''' number written to lblRep and in whether VarVillage is blanked for the gram-wide case.
    ''' </summary>
    Private Sub btnType1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnType1.Click
        Me.Cursor = Cursors.WaitCursor
        ' lblRep carries the report number; handlers on this form use 1 through 14, and btnReg1 to
        ' btnReg4_2 reuse 1 through 5 by calling those handlers.
        lblRep.Text = 1
        ' frmReport is set up as a borderless child without a control box, filling the MDI parent,
        ' each time before Show, so it opens the same way whichever button is used.
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        ' varGram is held encoded between clicks (see Load); it is decoded here and stays in plain
        ' form only until it is encoded again after Show, so code that runs during Show sees the
        ' decoded gram.
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        ' Captured before the branch; when cbAll is checked the combo has no selection, so this
        ' holds whatever text the combo then shows.
        VarVillage = cmbVillage.Text
        ' Example: cbAll checked gives mode 1 and the App_Gram query; unchecked with village X
        ' selected gives mode 0, the App_Village query and VarVillage = X. Rows come back in
        ' App_SrNo order either way.
        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            ' The @varGram and @VarVillage placeholders carry the same names as the globals set in
            ' this handler.
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ' Every handler on this form uses this same mode text; only the report number in lblRep
        ' tells them apart.
        ReportMode = "Summery Report"
        frmReport.Show()
        ' Re-encoding from the saved decoded copy puts varGram back in the form Load left it in,
        ' ready for the next click's DecodeString.
        varGram = EncodeString(bytEnc)
        ' The cursor is restored only after Show returns and varGram is re-encoded.
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Closes the form, the same as btnClose.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Report 2; identical to btnType1_Click apart from the report number.
    ''' </summary>
    Private Sub btnType2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnType2.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 2
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text
        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Runs when the form loads and sets up the shared state that the report handlers rely on.
    ''' </summary>
    Private Sub frm8ARegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' varGram and VarTaluka are stored encoded; every report handler expects varGram in this
        ' encoded form and decodes it before showing the report.
        varGram = EncodeString(frmSplash.lblGram.Text.ToString)
        VarTaluka = EncodeString(frmSplash.lblTaluka.Text.ToString)
        ' At this point varGram still holds the encoded value. Village names from tblVillageMaster
        ' fill cmbVillage in Village_ID order.
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram order by Village_ID asc", cmbVillage, "Village_Name", True)
        ' Guarded because setting SelectedIndex to 0 on an empty list throws; with no villages the
        ' combo stays unselected.
        If cmbVillage.Items.Count > 0 Then
            cmbVillage.SelectedIndex = 0
        End If
        ' Defaults to the single-village mode, which matches cbAll being unchecked.
        Namuna8RegisterMode = 0
    End Sub

    ''' <summary>
    ''' Report 3; same pattern as btnType1_Click.
    ''' </summary>
    Private Sub btnType3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnType3.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 3
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text
        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 4; unlike reports 1 to 3, the gram-wide branch here also blanks VarVillage.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 4
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text

        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
            ' Clears the village filter so a gram-wide run does not carry a village name forward.
            ' Reports 5, 6, 7, 13 and 14 do the same, while 1 to 3 and 8 to 12 leave the value
            ' read from the combo.
            VarVillage = ""
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 5; same as report 4, including blanking VarVillage in the gram-wide case.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 5
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text

        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
            VarVillage = ""
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' btnReg1 to btnReg4_2 are alternate buttons that forward to the existing handlers, so they
    ''' produce reports 1 to 5 with identical behavior.
    ''' </summary>
    Private Sub btnReg1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg1.Click
        btnType1_Click(sender, e)
    End Sub

    Private Sub btnReg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg2.Click
        btnType2_Click(sender, e)
    End Sub

    Private Sub btnReg3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg3.Click
        btnType3_Click(sender, e)
    End Sub

    Private Sub btnReg4_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg4_1.Click
        Button1_Click(sender, e)
    End Sub

    Private Sub btnReg4_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg4_2.Click
        Button2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Report 6; follows the report 4 pattern and blanks VarVillage when cbAll is checked.
    ''' </summary>
    Private Sub btnReg5_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg5_1.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 6
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text

        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
            VarVillage = ""
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 7; same as report 6 apart from the number.
    ''' </summary>
    Private Sub btnReg5_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg5_2.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 7
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text

        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
            VarVillage = ""
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Keeps the combo box in step with cbAll. Gram-wide disables it and clears the selection to
    ''' -1. Single-village re-enables it and selects the first village if the list has any;
    ''' otherwise it stays at -1.
    ''' </summary>
    Private Sub cbAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAll.CheckedChanged
        If cbAll.Checked = True Then
            cmbVillage.Enabled = False
            cmbVillage.SelectedIndex = -1
        Else
            cmbVillage.Enabled = True
            If cmbVillage.Items.Count > 0 Then
                cmbVillage.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Report 8; follows the report 1 pattern, so VarVillage is not blanked in the gram-wide case.
    ''' </summary>
    Private Sub btnRajisterPrakar3VisheshPanikar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRajisterPrakar3VisheshPanikar.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 8
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text
        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 9; report 1 pattern, with VarVillage left as read from the combo.
    ''' </summary>
    Private Sub btnRegisterPrakar1Img_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegisterPrakar1Img.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 9
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text
        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 10; report 1 pattern.
    ''' </summary>
    Private Sub btnReg2VisheshPaniImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg2VisheshPaniImg.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 10
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text

        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 11; report 1 pattern.
    ''' </summary>
    Private Sub btnReg1N_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg1N.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 11
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text
        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 12; report 1 pattern.
    ''' </summary>
    Private Sub btnReg2N_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg2N.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 12
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text
        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 13; report 4 pattern, blanking VarVillage when gram-wide.
    ''' </summary>
    Private Sub btnReg6_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg6_1.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 13
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text
        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
            VarVillage = ""
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Report 14; same as report 13 apart from the number.
    ''' </summary>
    Private Sub btnReg6_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg6_2.Click
        Me.Cursor = Cursors.WaitCursor
        lblRep.Text = 14
        frmReport.MdiParent = MDI
        frmReport.ControlBox = False
        frmReport.Dock = DockStyle.Fill
        frmReport.FormBorderStyle = FormBorderStyle.None
        Dim bytEnc As String
        bytEnc = DecodeString((varGram))
        varGram = bytEnc
        VarVillage = cmbVillage.Text

        If cbAll.Checked = True Then
            Namuna8RegisterMode = 1
            SqlForDirect = "Select * from tblApplicationNEw where App_Gram=@varGram order by App_SrNo asc"
            VarVillage = ""
        Else
            SqlForDirect = "Select * from tblApplicationNEw where App_Village=@VarVillage order by App_SrNo asc"
            Namuna8RegisterMode = 0
        End If
        ReportMode = "Summery Report"
        frmReport.Show()
        varGram = EncodeString(bytEnc)
        Me.Cursor = Cursors.Arrow
    End Sub
End Class
