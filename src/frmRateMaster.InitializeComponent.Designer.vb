Partial Class frmRateMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRateMaster))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnExitImg = New System.Windows.Forms.PictureBox()
        Me.btnSaveImg = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.cbRoundUpN8 = New System.Windows.Forms.CheckBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TxtNormalWater3 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TxtNormalWater2 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TxtNormalWater1 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.txtTip = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.cbMalmattaTip = New System.Windows.Forms.CheckBox()
        Me.txtStartNumber = New System.Windows.Forms.TextBox()
        Me.cbAutoCalculateTotalJaga = New System.Windows.Forms.CheckBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.cbChatursima = New System.Windows.Forms.CheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtFerkarAkarniYear = New System.Windows.Forms.TextBox()
        Me.cbTip = New System.Windows.Forms.CheckBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.cbDT = New System.Windows.Forms.CheckBox()
        Me.cmbManoreDiwa = New System.Windows.Forms.ComboBox()
        Me.cbStamp = New System.Windows.Forms.CheckBox()
        Me.cmbDiwaArogyaTax = New System.Windows.Forms.ComboBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cbSachivSarpanch = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtLatrin3 = New System.Windows.Forms.TextBox()
        Me.txtLatrin2 = New System.Windows.Forms.TextBox()
        Me.txtLatrin1 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtSafai3 = New System.Windows.Forms.TextBox()
        Me.txtSafai2 = New System.Windows.Forms.TextBox()
        Me.txtSafai1 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtHealth3 = New System.Windows.Forms.TextBox()
        Me.txtElect3 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtHealth2 = New System.Windows.Forms.TextBox()
        Me.txtElect2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtHealth1 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtElect1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cmbKhaliJagaDiwa = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtKarasPAtr = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtVyavsayik = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtSpecialWater = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtNormalWater = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtJaminKaracheDar = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRate5 = New System.Windows.Forms.TextBox()
        Me.txtRate4 = New System.Windows.Forms.TextBox()
        Me.txtRate6_1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtjamin = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtRate3 = New System.Windows.Forms.TextBox()
        Me.txtRate2 = New System.Windows.Forms.TextBox()
        Me.txtRate1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cbMagniNoticeDate = New System.Windows.Forms.CheckBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.cbNamuna9KDate = New System.Windows.Forms.CheckBox()
        Me.txtWarantFees = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtNoteceFees = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtPenoltiCharges = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.cmbMalmattaVarnanBhasha = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cmbLangSupport = New System.Windows.Forms.ComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.tbFormulaSetting = New System.Windows.Forms.TabPage()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.cbFormulaNo2 = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cbFormulaNo1 = New System.Windows.Forms.CheckBox()
        Me.tbScheme = New System.Windows.Forms.TabPage()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.cmbSchemeID = New System.Windows.Forms.ComboBox()
        Me.cmbScheme = New System.Windows.Forms.ComboBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.btnDeleteScheme = New System.Windows.Forms.Button()
        Me.btnSaveScheme = New System.Windows.Forms.Button()
        Me.btnNewScheme = New System.Windows.Forms.Button()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TxtSchemeDiscount = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TxtSchemeDescription = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnUpdateGhasara = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnSaveRates = New System.Windows.Forms.Button()
        Me.txtConstruction = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtBuilding = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtType5 = New System.Windows.Forms.TextBox()
        Me.txtType4 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtType6 = New System.Windows.Forms.TextBox()
        Me.txtRate6 = New System.Windows.Forms.TextBox()
        Me.txtType3 = New System.Windows.Forms.TextBox()
        Me.txtRate6_2 = New System.Windows.Forms.TextBox()
        Me.txtRate5_2 = New System.Windows.Forms.TextBox()
        Me.txtRate5_1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtType2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtRate4_2 = New System.Windows.Forms.TextBox()
        Me.txtType1 = New System.Windows.Forms.TextBox()
        Me.txtRate4_1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtRate3_2 = New System.Windows.Forms.TextBox()
        Me.txtRate3_1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRate2_2 = New System.Windows.Forms.TextBox()
        Me.txtRate2_1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRate1_2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRate1_1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtOpenPlotRate4 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtOpenPlotRate3 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtOpenPlotRate2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtOpenPlotRate1 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.dgGhasara = New System.Windows.Forms.DataGridView()
        Me.tbPaymentDetails = New System.Windows.Forms.TabPage()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txtUpiID = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSaveImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.tbFormulaSetting.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbScheme.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.dgGhasara, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPaymentDetails.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnExitImg)
        Me.Panel1.Controls.Add(Me.btnSaveImg)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.btnUpdateGhasara)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.txtType5)
        Me.Panel1.Controls.Add(Me.txtType4)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.txtType6)
        Me.Panel1.Controls.Add(Me.txtRate6)
        Me.Panel1.Controls.Add(Me.txtType3)
        Me.Panel1.Controls.Add(Me.txtRate6_2)
        Me.Panel1.Controls.Add(Me.txtRate5_2)
        Me.Panel1.Controls.Add(Me.txtRate5_1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtType2)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtRate4_2)
        Me.Panel1.Controls.Add(Me.txtType1)
        Me.Panel1.Controls.Add(Me.txtRate4_1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtRate3_2)
        Me.Panel1.Controls.Add(Me.txtRate3_1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtRate2_2)
        Me.Panel1.Controls.Add(Me.txtRate2_1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtRate1_2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtRate1_1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(796, 792)
        Me.Panel1.TabIndex = 0
        '
        'btnExitImg
        '
        Me.btnExitImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExitImg.Image = CType(resources.GetObject("btnExitImg.Image"), System.Drawing.Image)
        Me.btnExitImg.Location = New System.Drawing.Point(129, 739)
        Me.btnExitImg.Name = "btnExitImg"
        Me.btnExitImg.Size = New System.Drawing.Size(117, 39)
        Me.btnExitImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExitImg.TabIndex = 91
        Me.btnExitImg.TabStop = False
        '
        'btnSaveImg
        '
        Me.btnSaveImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveImg.Image = CType(resources.GetObject("btnSaveImg.Image"), System.Drawing.Image)
        Me.btnSaveImg.Location = New System.Drawing.Point(3, 738)
        Me.btnSaveImg.Name = "btnSaveImg"
        Me.btnSaveImg.Size = New System.Drawing.Size(117, 39)
        Me.btnSaveImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSaveImg.TabIndex = 90
        Me.btnSaveImg.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.tbFormulaSetting)
        Me.TabControl1.Controls.Add(Me.tbScheme)
        Me.TabControl1.Controls.Add(Me.tbPaymentDetails)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(2, 32)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(786, 708)
        Me.TabControl1.TabIndex = 66
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.Panel8)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.Red
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPage1.Size = New System.Drawing.Size(778, 677)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "नमुना ८ सेटिंग"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.cbRoundUpN8)
        Me.Panel8.Controls.Add(Me.Panel22)
        Me.Panel8.Controls.Add(Me.Panel11)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.Label24)
        Me.Panel8.Controls.Add(Me.Label57)
        Me.Panel8.Controls.Add(Me.Label78)
        Me.Panel8.Controls.Add(Me.Label62)
        Me.Panel8.Controls.Add(Me.Panel20)
        Me.Panel8.Controls.Add(Me.txtTip)
        Me.Panel8.Controls.Add(Me.Panel19)
        Me.Panel8.Controls.Add(Me.Panel13)
        Me.Panel8.Controls.Add(Me.cbMalmattaTip)
        Me.Panel8.Controls.Add(Me.txtStartNumber)
        Me.Panel8.Controls.Add(Me.cbAutoCalculateTotalJaga)
        Me.Panel8.Controls.Add(Me.Panel12)
        Me.Panel8.Controls.Add(Me.cbChatursima)
        Me.Panel8.Controls.Add(Me.Label64)
        Me.Panel8.Controls.Add(Me.Label58)
        Me.Panel8.Controls.Add(Me.txtFerkarAkarniYear)
        Me.Panel8.Controls.Add(Me.cbTip)
        Me.Panel8.Controls.Add(Me.Label63)
        Me.Panel8.Controls.Add(Me.cbDT)
        Me.Panel8.Controls.Add(Me.cmbManoreDiwa)
        Me.Panel8.Controls.Add(Me.cbStamp)
        Me.Panel8.Controls.Add(Me.cmbDiwaArogyaTax)
        Me.Panel8.Controls.Add(Me.Label61)
        Me.Panel8.Controls.Add(Me.cbSachivSarpanch)
        Me.Panel8.Controls.Add(Me.Label36)
        Me.Panel8.Controls.Add(Me.Panel4)
        Me.Panel8.Controls.Add(Me.cmbKhaliJagaDiwa)
        Me.Panel8.Controls.Add(Me.Panel5)
        Me.Panel8.Location = New System.Drawing.Point(5, 237)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(766, 436)
        Me.Panel8.TabIndex = 82
        '
        'cbRoundUpN8
        '
        Me.cbRoundUpN8.AutoSize = True
        Me.cbRoundUpN8.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRoundUpN8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbRoundUpN8.Location = New System.Drawing.Point(243, 82)
        Me.cbRoundUpN8.Name = "cbRoundUpN8"
        Me.cbRoundUpN8.Size = New System.Drawing.Size(166, 24)
        Me.cbRoundUpN8.TabIndex = 113
        Me.cbRoundUpN8.Text = "Round Up All Area"
        Me.cbRoundUpN8.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label56)
        Me.Panel22.Controls.Add(Me.TxtNormalWater3)
        Me.Panel22.Controls.Add(Me.Label80)
        Me.Panel22.Controls.Add(Me.TxtNormalWater2)
        Me.Panel22.Controls.Add(Me.Label81)
        Me.Panel22.Controls.Add(Me.TxtNormalWater1)
        Me.Panel22.Controls.Add(Me.Label82)
        Me.Panel22.Location = New System.Drawing.Point(2, 363)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(763, 69)
        Me.Panel22.TabIndex = 112
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label56.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(0, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(761, 24)
        Me.Label56.TabIndex = 108
        Me.Label56.Text = "सामान्य पाणीकर संबंधी सेटिंग - ज्यां ग्रा.प. ना चौ. फुटा नुसार  सामान्य पाणीकर" & _
            " आकारणे आहे त्यांसाठी फक्त"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtNormalWater3
        '
        Me.TxtNormalWater3.Location = New System.Drawing.Point(495, 33)
        Me.TxtNormalWater3.Name = "TxtNormalWater3"
        Me.TxtNormalWater3.Size = New System.Drawing.Size(74, 28)
        Me.TxtNormalWater3.TabIndex = 2
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(385, 35)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(122, 21)
        Me.Label80.TabIndex = 48
        Me.Label80.Text = "७०१ व त्यावरील  :"
        '
        'TxtNormalWater2
        '
        Me.TxtNormalWater2.Location = New System.Drawing.Point(286, 33)
        Me.TxtNormalWater2.Name = "TxtNormalWater2"
        Me.TxtNormalWater2.Size = New System.Drawing.Size(74, 28)
        Me.TxtNormalWater2.TabIndex = 1
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.Label81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label81.Location = New System.Drawing.Point(197, 35)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(95, 21)
        Me.Label81.TabIndex = 45
        Me.Label81.Text = "३०१ ते ७०० :"
        '
        'TxtNormalWater1
        '
        Me.TxtNormalWater1.Location = New System.Drawing.Point(82, 33)
        Me.TxtNormalWater1.Name = "TxtNormalWater1"
        Me.TxtNormalWater1.Size = New System.Drawing.Size(74, 28)
        Me.TxtNormalWater1.TabIndex = 0
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(7, 35)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(79, 21)
        Me.Label82.TabIndex = 38
        Me.Label82.Text = "१ ते ३००  :"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.Location = New System.Drawing.Point(459, 290)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(304, 2)
        Me.Panel11.TabIndex = 111
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(463, 259)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(201, 21)
        Me.Label28.TabIndex = 110
        Me.Label28.Text = "अनुक्रमांक सुरुवात :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(458, 112)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(305, 25)
        Me.Label24.TabIndex = 109
        Me.Label24.Text = "नमुना ८ संबंधी इतर सेटिंग"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(464, 294)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(297, 66)
        Me.Label57.TabIndex = 69
        Me.Label57.Text = "महत्वाची सूचना : दर टाकत असताना फक्त आकड्यांच्या स्वरूपातच टाकावे , तसेच ज्या ठि" & _
            "काणी दर टाकायचे नाहीत त्या ठिकाणी 0 टाकावे."
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label78.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(477, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(286, 23)
        Me.Label78.TabIndex = 107
        Me.Label78.Text = "नमुना ८ प्रिंट वरील टीप"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(241, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(233, 23)
        Me.Label62.TabIndex = 106
        Me.Label62.Text = "नमुना ८ इतर सेटिंग्ज"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel20.Location = New System.Drawing.Point(-4, 109)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(772, 2)
        Me.Panel20.TabIndex = 105
        '
        'txtTip
        '
        Me.txtTip.Location = New System.Drawing.Point(478, 27)
        Me.txtTip.Multiline = True
        Me.txtTip.Name = "txtTip"
        Me.txtTip.Size = New System.Drawing.Size(284, 81)
        Me.txtTip.TabIndex = 83
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.TextBox5)
        Me.Panel19.Controls.Add(Me.Label73)
        Me.Panel19.Controls.Add(Me.TextBox6)
        Me.Panel19.Controls.Add(Me.Label74)
        Me.Panel19.Controls.Add(Me.TextBox7)
        Me.Panel19.Controls.Add(Me.Label75)
        Me.Panel19.Controls.Add(Me.TextBox8)
        Me.Panel19.Controls.Add(Me.Label76)
        Me.Panel19.Controls.Add(Me.Label77)
        Me.Panel19.Location = New System.Drawing.Point(475, -2)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1, 111)
        Me.Panel19.TabIndex = 103
        Me.Panel19.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(164, 119)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 28)
        Me.TextBox5.TabIndex = 54
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(12, 119)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(134, 17)
        Me.Label73.TabIndex = 53
        Me.Label73.Text = "1500 pkS- QqVk ojhy loZ"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(164, 91)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 28)
        Me.TextBox6.TabIndex = 52
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(12, 91)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(149, 17)
        Me.Label74.TabIndex = 51
        Me.Label74.Text = "1001 rs 1500 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(164, 64)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 28)
        Me.TextBox7.TabIndex = 50
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(12, 64)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(143, 17)
        Me.Label75.TabIndex = 49
        Me.Label75.Text = "501 rs 1000 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(164, 36)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 28)
        Me.TextBox8.TabIndex = 48
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(12, 36)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(125, 17)
        Me.Label76.TabIndex = 47
        Me.Label76.Text = "1 rs 500 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(11, 12)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(112, 17)
        Me.Label77.TabIndex = 46
        Me.Label77.Text = "[kkyh tkxsojhy dj"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.TextBox1)
        Me.Panel13.Controls.Add(Me.Label68)
        Me.Panel13.Controls.Add(Me.TextBox2)
        Me.Panel13.Controls.Add(Me.Label69)
        Me.Panel13.Controls.Add(Me.TextBox3)
        Me.Panel13.Controls.Add(Me.Label70)
        Me.Panel13.Controls.Add(Me.TextBox4)
        Me.Panel13.Controls.Add(Me.Label71)
        Me.Panel13.Controls.Add(Me.Label72)
        Me.Panel13.Location = New System.Drawing.Point(239, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1, 108)
        Me.Panel13.TabIndex = 102
        Me.Panel13.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(164, 119)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 28)
        Me.TextBox1.TabIndex = 54
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(12, 119)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(134, 17)
        Me.Label68.TabIndex = 53
        Me.Label68.Text = "1500 pkS- QqVk ojhy loZ"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(164, 91)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 28)
        Me.TextBox2.TabIndex = 52
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(12, 91)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(149, 17)
        Me.Label69.TabIndex = 51
        Me.Label69.Text = "1001 rs 1500 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(164, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 28)
        Me.TextBox3.TabIndex = 50
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(12, 64)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(143, 17)
        Me.Label70.TabIndex = 49
        Me.Label70.Text = "501 rs 1000 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(164, 36)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 28)
        Me.TextBox4.TabIndex = 48
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(12, 36)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(125, 17)
        Me.Label71.TabIndex = 47
        Me.Label71.Text = "1 rs 500 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(11, 12)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(112, 17)
        Me.Label72.TabIndex = 46
        Me.Label72.Text = "[kkyh tkxsojhy dj"
        '
        'cbMalmattaTip
        '
        Me.cbMalmattaTip.AutoSize = True
        Me.cbMalmattaTip.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMalmattaTip.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbMalmattaTip.Location = New System.Drawing.Point(244, 55)
        Me.cbMalmattaTip.Name = "cbMalmattaTip"
        Me.cbMalmattaTip.Size = New System.Drawing.Size(214, 24)
        Me.cbMalmattaTip.TabIndex = 101
        Me.cbMalmattaTip.Text = "मालमत्ता वर्णन बद्दल टीप टाकणे "
        Me.cbMalmattaTip.UseVisualStyleBackColor = True
        '
        'txtStartNumber
        '
        Me.txtStartNumber.Location = New System.Drawing.Point(666, 256)
        Me.txtStartNumber.Name = "txtStartNumber"
        Me.txtStartNumber.Size = New System.Drawing.Size(89, 28)
        Me.txtStartNumber.TabIndex = 88
        '
        'cbAutoCalculateTotalJaga
        '
        Me.cbAutoCalculateTotalJaga.AutoSize = True
        Me.cbAutoCalculateTotalJaga.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAutoCalculateTotalJaga.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbAutoCalculateTotalJaga.Location = New System.Drawing.Point(244, 28)
        Me.cbAutoCalculateTotalJaga.Name = "cbAutoCalculateTotalJaga"
        Me.cbAutoCalculateTotalJaga.Size = New System.Drawing.Size(237, 24)
        Me.cbAutoCalculateTotalJaga.TabIndex = 96
        Me.cbAutoCalculateTotalJaga.Text = "नमुना ८ एकूण जागा आपोआप  मोजा"
        Me.cbAutoCalculateTotalJaga.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel12.Location = New System.Drawing.Point(0, 24)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(772, 2)
        Me.Panel12.TabIndex = 94
        '
        'cbChatursima
        '
        Me.cbChatursima.AutoSize = True
        Me.cbChatursima.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChatursima.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbChatursima.Location = New System.Drawing.Point(5, 82)
        Me.cbChatursima.Name = "cbChatursima"
        Me.cbChatursima.Size = New System.Drawing.Size(107, 24)
        Me.cbChatursima.TabIndex = 85
        Me.cbChatursima.Text = "चातुर्सिमा ठेवा"
        Me.cbChatursima.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(463, 225)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(201, 21)
        Me.Label64.TabIndex = 85
        Me.Label64.Text = "फेरकर आकारणी वर्ष :"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(1, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(237, 23)
        Me.Label58.TabIndex = 70
        Me.Label58.Text = "नमुना ८ प्रिंट सेटिंग्ज"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFerkarAkarniYear
        '
        Me.txtFerkarAkarniYear.Location = New System.Drawing.Point(666, 225)
        Me.txtFerkarAkarniYear.Name = "txtFerkarAkarniYear"
        Me.txtFerkarAkarniYear.ReadOnly = True
        Me.txtFerkarAkarniYear.Size = New System.Drawing.Size(88, 28)
        Me.txtFerkarAkarniYear.TabIndex = 44
        '
        'cbTip
        '
        Me.cbTip.AutoSize = True
        Me.cbTip.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTip.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbTip.Location = New System.Drawing.Point(5, 28)
        Me.cbTip.Name = "cbTip"
        Me.cbTip.Size = New System.Drawing.Size(77, 24)
        Me.cbTip.TabIndex = 78
        Me.cbTip.Text = "टीप ठेवा"
        Me.cbTip.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(463, 198)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(201, 21)
        Me.Label63.TabIndex = 84
        Me.Label63.Text = "मनोरे वर दिवा, आरोग्य :"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbDT
        '
        Me.cbDT.AutoSize = True
        Me.cbDT.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDT.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbDT.Location = New System.Drawing.Point(110, 28)
        Me.cbDT.Name = "cbDT"
        Me.cbDT.Size = New System.Drawing.Size(94, 24)
        Me.cbDT.TabIndex = 79
        Me.cbDT.Text = "दिनांक ठेवा"
        Me.cbDT.UseVisualStyleBackColor = True
        '
        'cmbManoreDiwa
        '
        Me.cmbManoreDiwa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbManoreDiwa.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.cmbManoreDiwa.FormattingEnabled = True
        Me.cmbManoreDiwa.Items.AddRange(New Object() {"होय", "नाही"})
        Me.cmbManoreDiwa.Location = New System.Drawing.Point(666, 198)
        Me.cmbManoreDiwa.Name = "cmbManoreDiwa"
        Me.cmbManoreDiwa.Size = New System.Drawing.Size(89, 25)
        Me.cmbManoreDiwa.TabIndex = 83
        '
        'cbStamp
        '
        Me.cbStamp.AutoSize = True
        Me.cbStamp.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStamp.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbStamp.Location = New System.Drawing.Point(5, 55)
        Me.cbStamp.Name = "cbStamp"
        Me.cbStamp.Size = New System.Drawing.Size(96, 24)
        Me.cbStamp.TabIndex = 80
        Me.cbStamp.Text = "शिक्का ठेवा"
        Me.cbStamp.UseVisualStyleBackColor = True
        '
        'cmbDiwaArogyaTax
        '
        Me.cmbDiwaArogyaTax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDiwaArogyaTax.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDiwaArogyaTax.FormattingEnabled = True
        Me.cmbDiwaArogyaTax.Items.AddRange(New Object() {"एकूण जागेवर", "बांधकामावर"})
        Me.cmbDiwaArogyaTax.Location = New System.Drawing.Point(666, 143)
        Me.cmbDiwaArogyaTax.Name = "cmbDiwaArogyaTax"
        Me.cmbDiwaArogyaTax.Size = New System.Drawing.Size(89, 25)
        Me.cmbDiwaArogyaTax.TabIndex = 76
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(463, 142)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(201, 21)
        Me.Label61.TabIndex = 77
        Me.Label61.Text = "दिवा आरोग्य कशावर लावायचा :"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbSachivSarpanch
        '
        Me.cbSachivSarpanch.AutoSize = True
        Me.cbSachivSarpanch.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSachivSarpanch.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbSachivSarpanch.Location = New System.Drawing.Point(110, 55)
        Me.cbSachivSarpanch.Name = "cbSachivSarpanch"
        Me.cbSachivSarpanch.Size = New System.Drawing.Size(130, 24)
        Me.cbSachivSarpanch.TabIndex = 81
        Me.cbSachivSarpanch.Text = "सचिव सरपंच ठेवा"
        Me.cbSachivSarpanch.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(463, 171)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(201, 21)
        Me.Label36.TabIndex = 75
        Me.Label36.Text = "खाली जागेवर दिवा, आरोग्य :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label79)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.txtLatrin3)
        Me.Panel4.Controls.Add(Me.txtLatrin2)
        Me.Panel4.Controls.Add(Me.txtLatrin1)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.txtSafai3)
        Me.Panel4.Controls.Add(Me.txtSafai2)
        Me.Panel4.Controls.Add(Me.txtSafai1)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.Panel10)
        Me.Panel4.Controls.Add(Me.txtHealth3)
        Me.Panel4.Controls.Add(Me.txtElect3)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.txtHealth2)
        Me.Panel4.Controls.Add(Me.txtElect2)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.txtHealth1)
        Me.Panel4.Controls.Add(Me.Label35)
        Me.Panel4.Controls.Add(Me.txtElect1)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Location = New System.Drawing.Point(2, 112)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(456, 164)
        Me.Panel4.TabIndex = 6
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Black
        Me.Label79.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(0, 27)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(193, 38)
        Me.Label79.TabIndex = 104
        Me.Label79.Text = "क्षेत्रफळानुसार निकष "
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(452, 24)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "दिवा, आरोग्य , सफाई, शौच्चालय  कर संबंधी सेटिंग"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Black
        Me.Label67.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(392, 27)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 38)
        Me.Label67.TabIndex = 102
        Me.Label67.Text = "शौच्चालय कर"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLatrin3
        '
        Me.txtLatrin3.Location = New System.Drawing.Point(392, 127)
        Me.txtLatrin3.Name = "txtLatrin3"
        Me.txtLatrin3.Size = New System.Drawing.Size(60, 28)
        Me.txtLatrin3.TabIndex = 101
        '
        'txtLatrin2
        '
        Me.txtLatrin2.Location = New System.Drawing.Point(392, 97)
        Me.txtLatrin2.Name = "txtLatrin2"
        Me.txtLatrin2.Size = New System.Drawing.Size(60, 28)
        Me.txtLatrin2.TabIndex = 100
        '
        'txtLatrin1
        '
        Me.txtLatrin1.Location = New System.Drawing.Point(392, 67)
        Me.txtLatrin1.Name = "txtLatrin1"
        Me.txtLatrin1.Size = New System.Drawing.Size(60, 28)
        Me.txtLatrin1.TabIndex = 99
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Black
        Me.Label34.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(326, 27)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 38)
        Me.Label34.TabIndex = 98
        Me.Label34.Text = "सफाई कर"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSafai3
        '
        Me.txtSafai3.Location = New System.Drawing.Point(326, 127)
        Me.txtSafai3.Name = "txtSafai3"
        Me.txtSafai3.Size = New System.Drawing.Size(60, 28)
        Me.txtSafai3.TabIndex = 97
        '
        'txtSafai2
        '
        Me.txtSafai2.Location = New System.Drawing.Point(326, 97)
        Me.txtSafai2.Name = "txtSafai2"
        Me.txtSafai2.Size = New System.Drawing.Size(60, 28)
        Me.txtSafai2.TabIndex = 96
        '
        'txtSafai1
        '
        Me.txtSafai1.Location = New System.Drawing.Point(326, 67)
        Me.txtSafai1.Name = "txtSafai1"
        Me.txtSafai1.Size = New System.Drawing.Size(60, 28)
        Me.txtSafai1.TabIndex = 95
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Black
        Me.Label60.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(260, 27)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 38)
        Me.Label60.TabIndex = 94
        Me.Label60.Text = "आरोग्यकर"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel10.Location = New System.Drawing.Point(0, 25)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(452, 2)
        Me.Panel10.TabIndex = 93
        '
        'txtHealth3
        '
        Me.txtHealth3.Location = New System.Drawing.Point(260, 127)
        Me.txtHealth3.Name = "txtHealth3"
        Me.txtHealth3.Size = New System.Drawing.Size(60, 28)
        Me.txtHealth3.TabIndex = 5
        '
        'txtElect3
        '
        Me.txtElect3.BackColor = System.Drawing.Color.White
        Me.txtElect3.Location = New System.Drawing.Point(194, 127)
        Me.txtElect3.Name = "txtElect3"
        Me.txtElect3.Size = New System.Drawing.Size(60, 28)
        Me.txtElect3.TabIndex = 4
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(5, 128)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(181, 21)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "3.  700 चौ. फुटावरील सर्व"
        '
        'txtHealth2
        '
        Me.txtHealth2.Location = New System.Drawing.Point(260, 97)
        Me.txtHealth2.Name = "txtHealth2"
        Me.txtHealth2.Size = New System.Drawing.Size(60, 28)
        Me.txtHealth2.TabIndex = 3
        '
        'txtElect2
        '
        Me.txtElect2.BackColor = System.Drawing.Color.White
        Me.txtElect2.Location = New System.Drawing.Point(194, 97)
        Me.txtElect2.Name = "txtElect2"
        Me.txtElect2.Size = New System.Drawing.Size(60, 28)
        Me.txtElect2.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(5, 97)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(181, 21)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "2.  301 ते 700 चौ. फुट पर्यंत"
        '
        'txtHealth1
        '
        Me.txtHealth1.Location = New System.Drawing.Point(260, 67)
        Me.txtHealth1.Name = "txtHealth1"
        Me.txtHealth1.Size = New System.Drawing.Size(60, 28)
        Me.txtHealth1.TabIndex = 1
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Black
        Me.Label35.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(194, 27)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 38)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "विजकर"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtElect1
        '
        Me.txtElect1.BackColor = System.Drawing.Color.White
        Me.txtElect1.Location = New System.Drawing.Point(194, 67)
        Me.txtElect1.Name = "txtElect1"
        Me.txtElect1.Size = New System.Drawing.Size(60, 28)
        Me.txtElect1.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(5, 69)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(181, 21)
        Me.Label37.TabIndex = 38
        Me.Label37.Text = "1.  1 ते 300 चौ. फुट पर्यंत"
        '
        'cmbKhaliJagaDiwa
        '
        Me.cmbKhaliJagaDiwa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKhaliJagaDiwa.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.cmbKhaliJagaDiwa.FormattingEnabled = True
        Me.cmbKhaliJagaDiwa.Items.AddRange(New Object() {"होय", "नाही"})
        Me.cmbKhaliJagaDiwa.Location = New System.Drawing.Point(666, 171)
        Me.cmbKhaliJagaDiwa.Name = "cmbKhaliJagaDiwa"
        Me.cmbKhaliJagaDiwa.Size = New System.Drawing.Size(89, 25)
        Me.cmbKhaliJagaDiwa.TabIndex = 74
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.txtKarasPAtr)
        Me.Panel5.Controls.Add(Me.Label50)
        Me.Panel5.Controls.Add(Me.txtVyavsayik)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Controls.Add(Me.txtSpecialWater)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.txtNormalWater)
        Me.Panel5.Controls.Add(Me.Label40)
        Me.Panel5.Location = New System.Drawing.Point(2, 277)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(456, 85)
        Me.Panel5.TabIndex = 7
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(2, -1)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(452, 24)
        Me.Label31.TabIndex = 108
        Me.Label31.Text = "पाणीकर संबंधी सेटिंग"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKarasPAtr
        '
        Me.txtKarasPAtr.Enabled = False
        Me.txtKarasPAtr.Location = New System.Drawing.Point(298, 54)
        Me.txtKarasPAtr.Name = "txtKarasPAtr"
        Me.txtKarasPAtr.Size = New System.Drawing.Size(74, 28)
        Me.txtKarasPAtr.TabIndex = 3
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(194, 57)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(105, 21)
        Me.Label50.TabIndex = 51
        Me.Label50.Text = "करमुक्त इमारत :"
        '
        'txtVyavsayik
        '
        Me.txtVyavsayik.Location = New System.Drawing.Point(114, 54)
        Me.txtVyavsayik.Name = "txtVyavsayik"
        Me.txtVyavsayik.Size = New System.Drawing.Size(74, 28)
        Me.txtVyavsayik.TabIndex = 2
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(4, 55)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(113, 21)
        Me.Label48.TabIndex = 48
        Me.Label48.Text = "व्यावसायिक नळ :"
        '
        'txtSpecialWater
        '
        Me.txtSpecialWater.Location = New System.Drawing.Point(298, 25)
        Me.txtSpecialWater.Name = "txtSpecialWater"
        Me.txtSpecialWater.Size = New System.Drawing.Size(74, 28)
        Me.txtSpecialWater.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(215, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 21)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "घरघुती नळ :"
        '
        'txtNormalWater
        '
        Me.txtNormalWater.Location = New System.Drawing.Point(114, 25)
        Me.txtNormalWater.Name = "txtNormalWater"
        Me.txtNormalWater.Size = New System.Drawing.Size(74, 28)
        Me.txtNormalWater.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(4, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(116, 21)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "सामान्य पाणीकर :"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.dg1)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.txtJaminKaracheDar)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtRate5)
        Me.Panel2.Controls.Add(Me.txtRate4)
        Me.Panel2.Controls.Add(Me.txtRate6_1)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.txtjamin)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.txtRate3)
        Me.Panel2.Controls.Add(Me.txtRate2)
        Me.Panel2.Controls.Add(Me.txtRate1)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(770, 232)
        Me.Panel2.TabIndex = 0
        '
        'dg1
        '
        Me.dg1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dg1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dg1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.DefaultCellStyle = DataGridViewCellStyle3
        Me.dg1.EnableHeadersVisualStyles = False
        Me.dg1.GridColor = System.Drawing.Color.Black
        Me.dg1.Location = New System.Drawing.Point(1, 1)
        Me.dg1.Name = "dg1"
        Me.dg1.RowHeadersVisible = False
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.dg1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(766, 227)
        Me.dg1.TabIndex = 70
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(8, 207)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(21, 20)
        Me.Label53.TabIndex = 44
        Me.Label53.Text = "7."
        '
        'txtJaminKaracheDar
        '
        Me.txtJaminKaracheDar.Location = New System.Drawing.Point(199, 207)
        Me.txtJaminKaracheDar.Name = "txtJaminKaracheDar"
        Me.txtJaminKaracheDar.Size = New System.Drawing.Size(88, 28)
        Me.txtJaminKaracheDar.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(188, -4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 52)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "ग्रा.प. ने निश्चित केलेले दर (रुपये)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRate5
        '
        Me.txtRate5.Location = New System.Drawing.Point(320, 153)
        Me.txtRate5.Name = "txtRate5"
        Me.txtRate5.Size = New System.Drawing.Size(84, 28)
        Me.txtRate5.TabIndex = 4
        Me.txtRate5.Visible = False
        '
        'txtRate4
        '
        Me.txtRate4.Location = New System.Drawing.Point(320, 127)
        Me.txtRate4.Name = "txtRate4"
        Me.txtRate4.Size = New System.Drawing.Size(84, 28)
        Me.txtRate4.TabIndex = 3
        '
        'txtRate6_1
        '
        Me.txtRate6_1.Location = New System.Drawing.Point(200, 180)
        Me.txtRate6_1.Name = "txtRate6_1"
        Me.txtRate6_1.Size = New System.Drawing.Size(88, 28)
        Me.txtRate6_1.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(31, 174)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(107, 30)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "मनोरेची खुली जागा (प्रती १०० चौ.फुट)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 174)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 20)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "6."
        '
        'txtjamin
        '
        Me.txtjamin.Location = New System.Drawing.Point(319, 207)
        Me.txtjamin.Name = "txtjamin"
        Me.txtjamin.Size = New System.Drawing.Size(85, 28)
        Me.txtjamin.TabIndex = 7
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(34, 207)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(63, 18)
        Me.Label45.TabIndex = 38
        Me.Label45.Text = "जमिनीचे दर"
        '
        'txtRate3
        '
        Me.txtRate3.Location = New System.Drawing.Point(320, 101)
        Me.txtRate3.Name = "txtRate3"
        Me.txtRate3.Size = New System.Drawing.Size(84, 28)
        Me.txtRate3.TabIndex = 2
        '
        'txtRate2
        '
        Me.txtRate2.Location = New System.Drawing.Point(320, 75)
        Me.txtRate2.Name = "txtRate2"
        Me.txtRate2.Size = New System.Drawing.Size(84, 28)
        Me.txtRate2.TabIndex = 1
        '
        'txtRate1
        '
        Me.txtRate1.Location = New System.Drawing.Point(320, 48)
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.Size = New System.Drawing.Size(84, 28)
        Me.txtRate1.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(307, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 53)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "रेडीरेकनर नुसार बांधकामाचे दर (रु)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 17)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "ekyeRrsps o.kZu"
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Panel16)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(778, 677)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "नमुना ९ सेटिंग"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel16.Location = New System.Drawing.Point(3, 131)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(772, 2)
        Me.Panel16.TabIndex = 106
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label38)
        Me.Panel7.Controls.Add(Me.Label33)
        Me.Panel7.Controls.Add(Me.cbMagniNoticeDate)
        Me.Panel7.Controls.Add(Me.Panel18)
        Me.Panel7.Controls.Add(Me.cbNamuna9KDate)
        Me.Panel7.Controls.Add(Me.txtWarantFees)
        Me.Panel7.Controls.Add(Me.Label55)
        Me.Panel7.Controls.Add(Me.txtNoteceFees)
        Me.Panel7.Controls.Add(Me.Label54)
        Me.Panel7.Controls.Add(Me.Label52)
        Me.Panel7.Controls.Add(Me.txtPenoltiCharges)
        Me.Panel7.Controls.Add(Me.Label59)
        Me.Panel7.Location = New System.Drawing.Point(5, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(454, 127)
        Me.Panel7.TabIndex = 68
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(227, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(226, 23)
        Me.Label38.TabIndex = 100
        Me.Label38.Text = "इतर सेटिंग"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(225, 23)
        Me.Label33.TabIndex = 99
        Me.Label33.Text = "नमुना ९ सेटिंग"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbMagniNoticeDate
        '
        Me.cbMagniNoticeDate.AutoSize = True
        Me.cbMagniNoticeDate.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMagniNoticeDate.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbMagniNoticeDate.Location = New System.Drawing.Point(240, 75)
        Me.cbMagniNoticeDate.Name = "cbMagniNoticeDate"
        Me.cbMagniNoticeDate.Size = New System.Drawing.Size(177, 24)
        Me.cbMagniNoticeDate.TabIndex = 98
        Me.cbMagniNoticeDate.Text = "मागणी नोटीस दिनांक ठेवा"
        Me.cbMagniNoticeDate.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.DimGray
        Me.Panel18.Location = New System.Drawing.Point(226, -2)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1, 141)
        Me.Panel18.TabIndex = 97
        '
        'cbNamuna9KDate
        '
        Me.cbNamuna9KDate.AutoSize = True
        Me.cbNamuna9KDate.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNamuna9KDate.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbNamuna9KDate.Location = New System.Drawing.Point(240, 43)
        Me.cbNamuna9KDate.Name = "cbNamuna9KDate"
        Me.cbNamuna9KDate.Size = New System.Drawing.Size(159, 24)
        Me.cbNamuna9KDate.TabIndex = 96
        Me.cbNamuna9KDate.Text = "नमुना 9 क दिनांक ठेवा"
        Me.cbNamuna9KDate.UseVisualStyleBackColor = True
        '
        'txtWarantFees
        '
        Me.txtWarantFees.Location = New System.Drawing.Point(108, 90)
        Me.txtWarantFees.Name = "txtWarantFees"
        Me.txtWarantFees.Size = New System.Drawing.Size(69, 24)
        Me.txtWarantFees.TabIndex = 42
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(34, 92)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(66, 20)
        Me.Label55.TabIndex = 43
        Me.Label55.Text = "वारंट फि :"
        '
        'txtNoteceFees
        '
        Me.txtNoteceFees.Location = New System.Drawing.Point(108, 62)
        Me.txtNoteceFees.Name = "txtNoteceFees"
        Me.txtNoteceFees.Size = New System.Drawing.Size(69, 24)
        Me.txtNoteceFees.TabIndex = 40
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(26, 65)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(74, 20)
        Me.Label54.TabIndex = 41
        Me.Label54.Text = "नोटीस फि :"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(180, 40)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(21, 18)
        Me.Label52.TabIndex = 39
        Me.Label52.Text = "%"
        '
        'txtPenoltiCharges
        '
        Me.txtPenoltiCharges.Location = New System.Drawing.Point(108, 34)
        Me.txtPenoltiCharges.Name = "txtPenoltiCharges"
        Me.txtPenoltiCharges.Size = New System.Drawing.Size(69, 24)
        Me.txtPenoltiCharges.TabIndex = 0
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 35)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(96, 20)
        Me.Label59.TabIndex = 38
        Me.Label59.Text = "दंडाची रक्कम :"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel21)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(778, 677)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "भाषा व प्रिंट सेटिंग"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.cmbMalmattaVarnanBhasha)
        Me.Panel21.Controls.Add(Me.Label87)
        Me.Panel21.Controls.Add(Me.ComboBox2)
        Me.Panel21.Controls.Add(Me.Label51)
        Me.Panel21.Controls.Add(Me.ComboBox1)
        Me.Panel21.Controls.Add(Me.Label41)
        Me.Panel21.Controls.Add(Me.Label49)
        Me.Panel21.Controls.Add(Me.cmbLangSupport)
        Me.Panel21.Controls.Add(Me.Label65)
        Me.Panel21.Location = New System.Drawing.Point(2, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(344, 248)
        Me.Panel21.TabIndex = 88
        '
        'cmbMalmattaVarnanBhasha
        '
        Me.cmbMalmattaVarnanBhasha.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMalmattaVarnanBhasha.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.cmbMalmattaVarnanBhasha.FormattingEnabled = True
        Me.cmbMalmattaVarnanBhasha.Items.AddRange(New Object() {"कृती देव ", "युनिकोड"})
        Me.cmbMalmattaVarnanBhasha.Location = New System.Drawing.Point(207, 60)
        Me.cmbMalmattaVarnanBhasha.Name = "cmbMalmattaVarnanBhasha"
        Me.cmbMalmattaVarnanBhasha.Size = New System.Drawing.Size(127, 25)
        Me.cmbMalmattaVarnanBhasha.TabIndex = 104
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label87.Location = New System.Drawing.Point(4, 60)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(201, 21)
        Me.Label87.TabIndex = 105
        Me.Label87.Text = "मालमता वर्णन प्रिंट भाषा :"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"कृती देव ", "युनिकोड"})
        Me.ComboBox2.Location = New System.Drawing.Point(207, 132)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(127, 25)
        Me.ComboBox2.TabIndex = 102
        Me.ComboBox2.Visible = False
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label51.Location = New System.Drawing.Point(4, 132)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(201, 21)
        Me.Label51.TabIndex = 103
        Me.Label51.Text = "गाव, तालुका, जिल्हा  प्रिंट भाषा :"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label51.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"कृती देव ", "युनिकोड"})
        Me.ComboBox1.Location = New System.Drawing.Point(207, 101)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(127, 25)
        Me.ComboBox1.TabIndex = 100
        Me.ComboBox1.Visible = False
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label41.Location = New System.Drawing.Point(4, 101)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(201, 21)
        Me.Label41.TabIndex = 101
        Me.Label41.Text = "भोगवटदार टायपिंग भाषा :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label41.Visible = False
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label49.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(0, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(342, 23)
        Me.Label49.TabIndex = 99
        Me.Label49.Text = "सर्व प्रकारची प्रिंट सेटिंग"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbLangSupport
        '
        Me.cmbLangSupport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLangSupport.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.cmbLangSupport.FormattingEnabled = True
        Me.cmbLangSupport.Items.AddRange(New Object() {"कृती देव ", "युनिकोड", "युनिकोड 1", "इतर प्रकार १", "आकृती", "डिव्ही टीटी सुरेख"})
        Me.cmbLangSupport.Location = New System.Drawing.Point(207, 29)
        Me.cmbLangSupport.Name = "cmbLangSupport"
        Me.cmbLangSupport.Size = New System.Drawing.Size(127, 25)
        Me.cmbLangSupport.TabIndex = 86
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label65.Location = New System.Drawing.Point(4, 29)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(201, 21)
        Me.Label65.TabIndex = 87
        Me.Label65.Text = "प्रणाली टायपिंग भाषा :"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbFormulaSetting
        '
        Me.tbFormulaSetting.BackgroundImage = My.Resources.Resources.bg6
        Me.tbFormulaSetting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tbFormulaSetting.Controls.Add(Me.Panel23)
        Me.tbFormulaSetting.Location = New System.Drawing.Point(4, 27)
        Me.tbFormulaSetting.Name = "tbFormulaSetting"
        Me.tbFormulaSetting.Padding = New System.Windows.Forms.Padding(3)
        Me.tbFormulaSetting.Size = New System.Drawing.Size(778, 677)
        Me.tbFormulaSetting.TabIndex = 3
        Me.tbFormulaSetting.Text = "फॉर्मुला सेटिंग"
        Me.tbFormulaSetting.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label83)
        Me.Panel23.Controls.Add(Me.Label66)
        Me.Panel23.Controls.Add(Me.cbFormulaNo2)
        Me.Panel23.Controls.Add(Me.PictureBox2)
        Me.Panel23.Controls.Add(Me.PictureBox1)
        Me.Panel23.Controls.Add(Me.cbFormulaNo1)
        Me.Panel23.Location = New System.Drawing.Point(6, 4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(767, 532)
        Me.Panel23.TabIndex = 0
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label83.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(765, 34)
        Me.Label83.TabIndex = 5
        Me.Label83.Text = "फॉर्मूला सेटिंग"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(16, 35)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(740, 63)
        Me.Label66.TabIndex = 4
        Me.Label66.Text = resources.GetString("Label66.Text")
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbFormulaNo2
        '
        Me.cbFormulaNo2.BackgroundImage = My.Resources.Resources.bgArch7
        Me.cbFormulaNo2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cbFormulaNo2.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormulaNo2.ForeColor = System.Drawing.Color.Navy
        Me.cbFormulaNo2.Location = New System.Drawing.Point(16, 312)
        Me.cbFormulaNo2.Name = "cbFormulaNo2"
        Me.cbFormulaNo2.Size = New System.Drawing.Size(740, 27)
        Me.cbFormulaNo2.TabIndex = 3
        Me.cbFormulaNo2.Text = "प्रकार २ - या प्रमाणे दर लावा"
        Me.cbFormulaNo2.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(15, 340)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(741, 184)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(14, 127)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(742, 178)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'cbFormulaNo1
        '
        Me.cbFormulaNo1.BackgroundImage = My.Resources.Resources.bgArch7
        Me.cbFormulaNo1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cbFormulaNo1.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormulaNo1.ForeColor = System.Drawing.Color.Navy
        Me.cbFormulaNo1.Location = New System.Drawing.Point(15, 100)
        Me.cbFormulaNo1.Name = "cbFormulaNo1"
        Me.cbFormulaNo1.Size = New System.Drawing.Size(741, 26)
        Me.cbFormulaNo1.TabIndex = 0
        Me.cbFormulaNo1.Text = "प्रकार १ - या प्रमाणे दर लावा"
        Me.cbFormulaNo1.UseVisualStyleBackColor = False
        '
        'tbScheme
        '
        Me.tbScheme.BackgroundImage = My.Resources.Resources.bg6
        Me.tbScheme.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tbScheme.Controls.Add(Me.Panel24)
        Me.tbScheme.Location = New System.Drawing.Point(4, 27)
        Me.tbScheme.Name = "tbScheme"
        Me.tbScheme.Padding = New System.Windows.Forms.Padding(3)
        Me.tbScheme.Size = New System.Drawing.Size(778, 677)
        Me.tbScheme.TabIndex = 4
        Me.tbScheme.Text = "नवीन योजना समाविष्ठ करणे"
        Me.tbScheme.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Panel26)
        Me.Panel24.Controls.Add(Me.cmbSchemeID)
        Me.Panel24.Controls.Add(Me.cmbScheme)
        Me.Panel24.Controls.Add(Me.Panel25)
        Me.Panel24.Controls.Add(Me.btnDeleteScheme)
        Me.Panel24.Controls.Add(Me.btnSaveScheme)
        Me.Panel24.Controls.Add(Me.btnNewScheme)
        Me.Panel24.Controls.Add(Me.Label86)
        Me.Panel24.Controls.Add(Me.Label90)
        Me.Panel24.Controls.Add(Me.Label84)
        Me.Panel24.Controls.Add(Me.Label85)
        Me.Panel24.Controls.Add(Me.TxtSchemeDiscount)
        Me.Panel24.Controls.Add(Me.Label88)
        Me.Panel24.Controls.Add(Me.TxtSchemeDescription)
        Me.Panel24.Location = New System.Drawing.Point(19, 17)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(727, 331)
        Me.Panel24.TabIndex = 69
        '
        'Panel26
        '
        Me.Panel26.Location = New System.Drawing.Point(240, 133)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(470, 10)
        Me.Panel26.TabIndex = 165
        '
        'cmbSchemeID
        '
        Me.cmbSchemeID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbSchemeID.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSchemeID.FormattingEnabled = True
        Me.cmbSchemeID.ItemHeight = 21
        Me.cmbSchemeID.Location = New System.Drawing.Point(662, 37)
        Me.cmbSchemeID.Name = "cmbSchemeID"
        Me.cmbSchemeID.Size = New System.Drawing.Size(47, 102)
        Me.cmbSchemeID.TabIndex = 164
        '
        'cmbScheme
        '
        Me.cmbScheme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbScheme.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbScheme.FormattingEnabled = True
        Me.cmbScheme.ItemHeight = 21
        Me.cmbScheme.Location = New System.Drawing.Point(238, 37)
        Me.cmbScheme.Name = "cmbScheme"
        Me.cmbScheme.Size = New System.Drawing.Size(422, 102)
        Me.cmbScheme.TabIndex = 163
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Black
        Me.Panel25.Location = New System.Drawing.Point(-24, 265)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(772, 1)
        Me.Panel25.TabIndex = 108
        '
        'btnDeleteScheme
        '
        Me.btnDeleteScheme.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteScheme.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteScheme.Location = New System.Drawing.Point(581, 277)
        Me.btnDeleteScheme.Name = "btnDeleteScheme"
        Me.btnDeleteScheme.Size = New System.Drawing.Size(84, 35)
        Me.btnDeleteScheme.TabIndex = 106
        Me.btnDeleteScheme.Text = "Delete"
        Me.btnDeleteScheme.UseVisualStyleBackColor = True
        '
        'btnSaveScheme
        '
        Me.btnSaveScheme.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveScheme.ForeColor = System.Drawing.Color.Green
        Me.btnSaveScheme.Location = New System.Drawing.Point(485, 277)
        Me.btnSaveScheme.Name = "btnSaveScheme"
        Me.btnSaveScheme.Size = New System.Drawing.Size(84, 35)
        Me.btnSaveScheme.TabIndex = 105
        Me.btnSaveScheme.Text = "Save"
        Me.btnSaveScheme.UseVisualStyleBackColor = True
        '
        'btnNewScheme
        '
        Me.btnNewScheme.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewScheme.ForeColor = System.Drawing.Color.Navy
        Me.btnNewScheme.Location = New System.Drawing.Point(389, 277)
        Me.btnNewScheme.Name = "btnNewScheme"
        Me.btnNewScheme.Size = New System.Drawing.Size(84, 35)
        Me.btnNewScheme.TabIndex = 104
        Me.btnNewScheme.Text = "New"
        Me.btnNewScheme.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(27, 211)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(214, 25)
        Me.Label86.TabIndex = 103
        Me.Label86.Text = "सवलत / सूट (टक्केवारी मध्ये) :"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(3, 151)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(238, 25)
        Me.Label90.TabIndex = 102
        Me.Label90.Text = "योजने बद्दल माहिती (असल्यास) :"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(132, 38)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(109, 25)
        Me.Label84.TabIndex = 101
        Me.Label84.Text = "योजनेचे नाव :"
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label85.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(0, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(725, 23)
        Me.Label85.TabIndex = 99
        Me.Label85.Text = "सूट / सवलत सम्बन्धी योजना समाविष्ठ अथवा बदल करणे साठी "
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtSchemeDiscount
        '
        Me.TxtSchemeDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSchemeDiscount.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSchemeDiscount.Location = New System.Drawing.Point(242, 210)
        Me.TxtSchemeDiscount.Name = "TxtSchemeDiscount"
        Me.TxtSchemeDiscount.Size = New System.Drawing.Size(83, 29)
        Me.TxtSchemeDiscount.TabIndex = 2
        Me.TxtSchemeDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(331, 213)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(24, 23)
        Me.Label88.TabIndex = 39
        Me.Label88.Text = "%"
        '
        'TxtSchemeDescription
        '
        Me.TxtSchemeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSchemeDescription.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSchemeDescription.Location = New System.Drawing.Point(242, 150)
        Me.TxtSchemeDescription.Multiline = True
        Me.TxtSchemeDescription.Name = "TxtSchemeDescription"
        Me.TxtSchemeDescription.Size = New System.Drawing.Size(418, 51)
        Me.TxtSchemeDescription.TabIndex = 1
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(614, 594)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(302, 1)
        Me.Panel15.TabIndex = 97
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(615, 519)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(299, 1)
        Me.Panel14.TabIndex = 96
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel9.Location = New System.Drawing.Point(3, 779)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(243, 2)
        Me.Panel9.TabIndex = 92
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(404, 616)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 73
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'btnUpdateGhasara
        '
        Me.btnUpdateGhasara.BackColor = System.Drawing.Color.White
        Me.btnUpdateGhasara.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateGhasara.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdateGhasara.Location = New System.Drawing.Point(698, 617)
        Me.btnUpdateGhasara.Name = "btnUpdateGhasara"
        Me.btnUpdateGhasara.Size = New System.Drawing.Size(75, 31)
        Me.btnUpdateGhasara.TabIndex = 66
        Me.btnUpdateGhasara.Text = "&Update"
        Me.btnUpdateGhasara.UseVisualStyleBackColor = False
        Me.btnUpdateGhasara.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(590, 613)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 18)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "Type"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.btnSaveRates)
        Me.Panel6.Controls.Add(Me.txtConstruction)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.txtBuilding)
        Me.Panel6.Controls.Add(Me.Label39)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.Label47)
        Me.Panel6.Location = New System.Drawing.Point(830, 380)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(30, 27)
        Me.Panel6.TabIndex = 67
        Me.Panel6.Visible = False
        '
        'btnSaveRates
        '
        Me.btnSaveRates.BackColor = System.Drawing.Color.White
        Me.btnSaveRates.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveRates.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveRates.Location = New System.Drawing.Point(218, 9)
        Me.btnSaveRates.Name = "btnSaveRates"
        Me.btnSaveRates.Size = New System.Drawing.Size(75, 31)
        Me.btnSaveRates.TabIndex = 51
        Me.btnSaveRates.Text = "&Save"
        Me.btnSaveRates.UseVisualStyleBackColor = False
        '
        'txtConstruction
        '
        Me.txtConstruction.Location = New System.Drawing.Point(129, 101)
        Me.txtConstruction.Name = "txtConstruction"
        Me.txtConstruction.Size = New System.Drawing.Size(100, 24)
        Me.txtConstruction.TabIndex = 50
        Me.txtConstruction.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(37, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 17)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "बांधकाम"
        Me.Label26.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(15, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 18)
        Me.Label29.TabIndex = 48
        Me.Label29.Text = "3."
        Me.Label29.Visible = False
        '
        'txtBuilding
        '
        Me.txtBuilding.Location = New System.Drawing.Point(129, 75)
        Me.txtBuilding.Name = "txtBuilding"
        Me.txtBuilding.Size = New System.Drawing.Size(100, 24)
        Me.txtBuilding.TabIndex = 46
        Me.txtBuilding.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.Label39.Location = New System.Drawing.Point(37, 78)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(39, 17)
        Me.Label39.TabIndex = 45
        Me.Label39.Text = "इमारत"
        Me.Label39.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(15, 78)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 18)
        Me.Label42.TabIndex = 44
        Me.Label42.Text = "2."
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.Label43.Location = New System.Drawing.Point(146, 26)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(56, 19)
        Me.Label43.TabIndex = 40
        Me.Label43.Text = "किंमत"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.Label44.Location = New System.Drawing.Point(37, 28)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(87, 17)
        Me.Label44.TabIndex = 41
        Me.Label44.Text = "ekyeRrsps o.kZu"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(15, 51)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(20, 18)
        Me.Label47.TabIndex = 37
        Me.Label47.Text = "1."
        '
        'txtType5
        '
        Me.txtType5.Location = New System.Drawing.Point(543, 721)
        Me.txtType5.Name = "txtType5"
        Me.txtType5.Size = New System.Drawing.Size(52, 24)
        Me.txtType5.TabIndex = 41
        Me.txtType5.Visible = False
        '
        'txtType4
        '
        Me.txtType4.Location = New System.Drawing.Point(543, 695)
        Me.txtType4.Name = "txtType4"
        Me.txtType4.Size = New System.Drawing.Size(52, 24)
        Me.txtType4.TabIndex = 40
        Me.txtType4.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(620, 628)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 31)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "&Exit"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'txtType6
        '
        Me.txtType6.Location = New System.Drawing.Point(866, 672)
        Me.txtType6.Name = "txtType6"
        Me.txtType6.Size = New System.Drawing.Size(52, 24)
        Me.txtType6.TabIndex = 42
        Me.txtType6.Visible = False
        '
        'txtRate6
        '
        Me.txtRate6.Location = New System.Drawing.Point(775, 672)
        Me.txtRate6.Name = "txtRate6"
        Me.txtRate6.Size = New System.Drawing.Size(81, 24)
        Me.txtRate6.TabIndex = 42
        Me.txtRate6.Visible = False
        '
        'txtType3
        '
        Me.txtType3.Location = New System.Drawing.Point(543, 669)
        Me.txtType3.Name = "txtType3"
        Me.txtType3.Size = New System.Drawing.Size(52, 24)
        Me.txtType3.TabIndex = 39
        Me.txtType3.Visible = False
        '
        'txtRate6_2
        '
        Me.txtRate6_2.Location = New System.Drawing.Point(688, 783)
        Me.txtRate6_2.Name = "txtRate6_2"
        Me.txtRate6_2.Size = New System.Drawing.Size(81, 24)
        Me.txtRate6_2.TabIndex = 36
        Me.txtRate6_2.Visible = False
        '
        'txtRate5_2
        '
        Me.txtRate5_2.Location = New System.Drawing.Point(688, 757)
        Me.txtRate5_2.Name = "txtRate5_2"
        Me.txtRate5_2.Size = New System.Drawing.Size(81, 24)
        Me.txtRate5_2.TabIndex = 32
        Me.txtRate5_2.Visible = False
        '
        'txtRate5_1
        '
        Me.txtRate5_1.Location = New System.Drawing.Point(216, 188)
        Me.txtRate5_1.Name = "txtRate5_1"
        Me.txtRate5_1.Size = New System.Drawing.Size(88, 24)
        Me.txtRate5_1.TabIndex = 5
        Me.txtRate5_1.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(47, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 17)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "euksjs"
        Me.Label16.Visible = False
        '
        'txtType2
        '
        Me.txtType2.Location = New System.Drawing.Point(543, 643)
        Me.txtType2.Name = "txtType2"
        Me.txtType2.Size = New System.Drawing.Size(52, 24)
        Me.txtType2.TabIndex = 38
        Me.txtType2.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(25, 191)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 18)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "5."
        Me.Label17.Visible = False
        '
        'txtRate4_2
        '
        Me.txtRate4_2.Location = New System.Drawing.Point(688, 731)
        Me.txtRate4_2.Name = "txtRate4_2"
        Me.txtRate4_2.Size = New System.Drawing.Size(81, 24)
        Me.txtRate4_2.TabIndex = 28
        Me.txtRate4_2.Visible = False
        '
        'txtType1
        '
        Me.txtType1.Location = New System.Drawing.Point(543, 616)
        Me.txtType1.Name = "txtType1"
        Me.txtType1.Size = New System.Drawing.Size(52, 24)
        Me.txtType1.TabIndex = 37
        Me.txtType1.Visible = False
        '
        'txtRate4_1
        '
        Me.txtRate4_1.Location = New System.Drawing.Point(216, 162)
        Me.txtRate4_1.Name = "txtRate4_1"
        Me.txtRate4_1.Size = New System.Drawing.Size(88, 24)
        Me.txtRate4_1.TabIndex = 4
        Me.txtRate4_1.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(47, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(116, 17)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "vkj lh-lh- iDds ?kj"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(25, 165)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 18)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "4."
        Me.Label15.Visible = False
        '
        'txtRate3_2
        '
        Me.txtRate3_2.Location = New System.Drawing.Point(688, 705)
        Me.txtRate3_2.Name = "txtRate3_2"
        Me.txtRate3_2.Size = New System.Drawing.Size(81, 24)
        Me.txtRate3_2.TabIndex = 24
        Me.txtRate3_2.Visible = False
        '
        'txtRate3_1
        '
        Me.txtRate3_1.Location = New System.Drawing.Point(216, 136)
        Me.txtRate3_1.Name = "txtRate3_1"
        Me.txtRate3_1.Size = New System.Drawing.Size(88, 24)
        Me.txtRate3_1.TabIndex = 3
        Me.txtRate3_1.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(47, 139)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(167, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "nxM flesaV pquk v/ksZ iDds ?kj"
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(25, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 18)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "3."
        Me.Label13.Visible = False
        '
        'txtRate2_2
        '
        Me.txtRate2_2.Location = New System.Drawing.Point(688, 679)
        Me.txtRate2_2.Name = "txtRate2_2"
        Me.txtRate2_2.Size = New System.Drawing.Size(81, 24)
        Me.txtRate2_2.TabIndex = 20
        Me.txtRate2_2.Visible = False
        '
        'txtRate2_1
        '
        Me.txtRate2_1.Location = New System.Drawing.Point(216, 110)
        Me.txtRate2_1.Name = "txtRate2_1"
        Me.txtRate2_1.Size = New System.Drawing.Size(88, 24)
        Me.txtRate2_1.TabIndex = 2
        Me.txtRate2_1.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(47, 113)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 17)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "nxM foVk ekrhph bekjr"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 113)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 18)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "2."
        Me.Label11.Visible = False
        '
        'txtRate1_2
        '
        Me.txtRate1_2.Location = New System.Drawing.Point(688, 652)
        Me.txtRate1_2.Name = "txtRate1_2"
        Me.txtRate1_2.Size = New System.Drawing.Size(81, 24)
        Me.txtRate1_2.TabIndex = 16
        Me.txtRate1_2.Visible = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(744, 596)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 43)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "f'kYyd tkxsps {ks- pkS- QqVke/ks ykoysys nj"
        Me.Label9.Visible = False
        '
        'txtRate1_1
        '
        Me.txtRate1_1.Location = New System.Drawing.Point(216, 83)
        Me.txtRate1_1.Name = "txtRate1_1"
        Me.txtRate1_1.Size = New System.Drawing.Size(88, 24)
        Me.txtRate1_1.TabIndex = 1
        Me.txtRate1_1.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(47, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 17)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = ">ksiMh fdaok ekrhph bekjr"
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 18)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "1."
        Me.Label5.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(549, 632)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 31)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "&Save"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtOpenPlotRate4)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.txtOpenPlotRate3)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.txtOpenPlotRate2)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.txtOpenPlotRate1)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(890, 478)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(10, 152)
        Me.Panel3.TabIndex = 46
        Me.Panel3.Visible = False
        '
        'txtOpenPlotRate4
        '
        Me.txtOpenPlotRate4.Location = New System.Drawing.Point(164, 119)
        Me.txtOpenPlotRate4.Name = "txtOpenPlotRate4"
        Me.txtOpenPlotRate4.Size = New System.Drawing.Size(100, 24)
        Me.txtOpenPlotRate4.TabIndex = 54
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(12, 119)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(134, 17)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "1500 pkS- QqVk ojhy loZ"
        '
        'txtOpenPlotRate3
        '
        Me.txtOpenPlotRate3.Location = New System.Drawing.Point(164, 91)
        Me.txtOpenPlotRate3.Name = "txtOpenPlotRate3"
        Me.txtOpenPlotRate3.Size = New System.Drawing.Size(100, 24)
        Me.txtOpenPlotRate3.TabIndex = 52
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(12, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(149, 17)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "1001 rs 1500 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtOpenPlotRate2
        '
        Me.txtOpenPlotRate2.Location = New System.Drawing.Point(164, 64)
        Me.txtOpenPlotRate2.Name = "txtOpenPlotRate2"
        Me.txtOpenPlotRate2.Size = New System.Drawing.Size(100, 24)
        Me.txtOpenPlotRate2.TabIndex = 50
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(12, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(143, 17)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "501 rs 1000 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtOpenPlotRate1
        '
        Me.txtOpenPlotRate1.Location = New System.Drawing.Point(164, 36)
        Me.txtOpenPlotRate1.Name = "txtOpenPlotRate1"
        Me.txtOpenPlotRate1.Size = New System.Drawing.Size(100, 24)
        Me.txtOpenPlotRate1.TabIndex = 48
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(125, 17)
        Me.Label20.TabIndex = 47
        Me.Label20.Text = "1 rs 500 pkS- QqV i;Zar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 17)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "[kkyh tkxsojhy dj"
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label1)
        Me.Panel17.Location = New System.Drawing.Point(2, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(791, 31)
        Me.Panel17.TabIndex = 98
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(293, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "सर्व प्रकारचे कर, दर, प्रिंट इतर सेटिंग"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!)
        Me.Label46.Location = New System.Drawing.Point(791, 57)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(185, 17)
        Me.Label46.TabIndex = 64
        Me.Label46.Text = "bekjrhps o;ksekukuqlkj ?klkjk nj"
        Me.Label46.Visible = False
        '
        'dgGhasara
        '
        Me.dgGhasara.AllowUserToAddRows = False
        Me.dgGhasara.AllowUserToDeleteRows = False
        Me.dgGhasara.BackgroundColor = System.Drawing.Color.White
        Me.dgGhasara.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgGhasara.Location = New System.Drawing.Point(858, 77)
        Me.dgGhasara.Name = "dgGhasara"
        Me.dgGhasara.Size = New System.Drawing.Size(256, 234)
        Me.dgGhasara.TabIndex = 65
        Me.dgGhasara.Visible = False
        '
        'tbPaymentDetails
        '
        Me.tbPaymentDetails.BackgroundImage = My.Resources.Resources.bg6
        Me.tbPaymentDetails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tbPaymentDetails.Controls.Add(Me.Panel27)
        Me.tbPaymentDetails.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPaymentDetails.Location = New System.Drawing.Point(4, 27)
        Me.tbPaymentDetails.Name = "tbPaymentDetails"
        Me.tbPaymentDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPaymentDetails.Size = New System.Drawing.Size(778, 677)
        Me.tbPaymentDetails.TabIndex = 5
        Me.tbPaymentDetails.Text = "पेमेंट सेटिंग"
        Me.tbPaymentDetails.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label89)
        Me.Panel27.Controls.Add(Me.Panel29)
        Me.Panel27.Controls.Add(Me.Button4)
        Me.Panel27.Controls.Add(Me.Button5)
        Me.Panel27.Controls.Add(Me.Button6)
        Me.Panel27.Controls.Add(Me.Label91)
        Me.Panel27.Controls.Add(Me.Label93)
        Me.Panel27.Controls.Add(Me.txtUpiID)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel27.Location = New System.Drawing.Point(3, 3)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(772, 204)
        Me.Panel27.TabIndex = 70
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Black
        Me.Panel29.Location = New System.Drawing.Point(-4, 148)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(772, 1)
        Me.Panel29.TabIndex = 108
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(577, 155)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(84, 35)
        Me.Button4.TabIndex = 106
        Me.Button4.Text = "Delete"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Green
        Me.Button5.Location = New System.Drawing.Point(481, 155)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 35)
        Me.Button5.TabIndex = 105
        Me.Button5.Text = "Save"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Navy
        Me.Button6.Location = New System.Drawing.Point(385, 155)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(84, 35)
        Me.Button6.TabIndex = 104
        Me.Button6.Text = "New"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(158, 43)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(78, 25)
        Me.Label91.TabIndex = 102
        Me.Label91.Text = "UPI ID :"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label93.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(0, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(770, 23)
        Me.Label93.TabIndex = 99
        Me.Label93.Text = "पेमेंट QR तसेच अकाऊन्ट सेटिंग साठी या ठिकाणी माहिती सेट करा"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtUpiID
        '
        Me.txtUpiID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUpiID.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUpiID.Location = New System.Drawing.Point(242, 41)
        Me.txtUpiID.Multiline = True
        Me.txtUpiID.Name = "txtUpiID"
        Me.txtUpiID.Size = New System.Drawing.Size(419, 31)
        Me.txtUpiID.TabIndex = 1
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Red
        Me.Label89.Location = New System.Drawing.Point(241, 75)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(424, 43)
        Me.Label89.TabIndex = 109
        Me.Label89.Text = "(या ठिकाणी टाकण्यात येणाऱ्या UPI ID वरून पेमेंट QR तयार होईल व याच खात्यामध्ये " & _
            "येणारे पेमेंट जमा होईल )"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmRateMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1107, 804)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.dgGhasara)
        Me.Name = "frmRateMaster"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSaveImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.tbFormulaSetting.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbScheme.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.dgGhasara, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPaymentDetails.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
