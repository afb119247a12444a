Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblRowIndex = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtSun2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtSun1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbGram = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTaluka = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbDistrict = New System.Windows.Forms.ComboBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbGhar = New System.Windows.Forms.CheckBox()
        Me.cbDiwa = New System.Windows.Forms.CheckBox()
        Me.cbArogya = New System.Windows.Forms.CheckBox()
        Me.cbPani = New System.Windows.Forms.CheckBox()
        Me.pnlThakit = New System.Windows.Forms.Panel()
        Me.btnFill = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.cbNoticeFees = New System.Windows.Forms.CheckBox()
        Me.cbWarantFees = New System.Windows.Forms.CheckBox()
        Me.btnShowFindImg = New System.Windows.Forms.PictureBox()
        Me.btnShowImg = New System.Windows.Forms.PictureBox()
        Me.cmbSal = New System.Windows.Forms.ComboBox()
        Me.btnUpdateImg = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnExitImg = New System.Windows.Forms.PictureBox()
        Me.btnAddNewNamuna9 = New System.Windows.Forms.PictureBox()
        Me.btnOpenPrintSettingImg = New System.Windows.Forms.PictureBox()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.lblRemoveSut = New System.Windows.Forms.LinkLabel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.LblShowHide = New System.Windows.Forms.Label()
        Me.cbDand = New System.Windows.Forms.CheckBox()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.lblSutLava = New System.Windows.Forms.LinkLabel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.btnUpdateChangesImg = New System.Windows.Forms.PictureBox()
        Me.cbRefreshAll = New System.Windows.Forms.CheckBox()
        Me.btnRefreshDataImg = New System.Windows.Forms.PictureBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.btnPrint9K2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnMagniLekh = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnPrintPaniP2 = New System.Windows.Forms.Button()
        Me.btnNamuna10 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnPrint9k = New System.Windows.Forms.Button()
        Me.BTNUPDATE = New System.Windows.Forms.Button()
        Me.BTNEXIT = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnPrint9Genp2 = New System.Windows.Forms.Button()
        Me.cbShowAllNondi = New System.Windows.Forms.CheckBox()
        Me.BGw = New System.ComponentModel.BackgroundWorker()
        Me.btnShowGroup = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.btnShowFind = New System.Windows.Forms.Button()
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnExitSearchImg = New System.Windows.Forms.PictureBox()
        Me.btnSearchImg = New System.Windows.Forms.PictureBox()
        Me.btnExitSearch = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.pnlNamuna9 = New System.Windows.Forms.Panel()
        Me.btnDeleteNamuna9Img = New System.Windows.Forms.PictureBox()
        Me.cmbDelVillage = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmbDelSal = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmbN9Gao = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbToSal = New System.Windows.Forms.ComboBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.cbMagilEkun = New System.Windows.Forms.RadioButton()
        Me.cbMagilChalu = New System.Windows.Forms.RadioButton()
        Me.cbMagilThakit = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbFromSal = New System.Windows.Forms.ComboBox()
        Me.pb1 = New System.Windows.Forms.ProgressBar()
        Me.btnMakeAndSaveN9 = New System.Windows.Forms.PictureBox()
        Me.lblTip = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbDataSource = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbSalAdd = New System.Windows.Forms.ComboBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnHidePnlNamuna9 = New System.Windows.Forms.PictureBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.pnlPrintSetting = New System.Windows.Forms.Panel()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.imgPrint9KColor = New System.Windows.Forms.PictureBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.Panel82 = New System.Windows.Forms.Panel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.btnPrint9AllPagewiseTotal = New System.Windows.Forms.PictureBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.btnPrintLekhSut = New System.Windows.Forms.PictureBox()
        Me.btnPrint9KSut = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.btnPrintPaniSut = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.btnPrintGenSut = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.btnPrint9AllSut = New System.Windows.Forms.PictureBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2 = New System.Windows.Forms.PictureBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.btnPrint9AllParolaWithSafaiBigSpace = New System.Windows.Forms.PictureBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.imgPrint9KVishehPaniWithSafai = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.btnPrint9GenVisheshPani = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.btnPrint9AllParolaWithSafai = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.imgPrint9k2VisheshPaniwoSafai = New System.Windows.Forms.PictureBox()
        Me.btnPrint9kParola = New System.Windows.Forms.PictureBox()
        Me.btnPrint9PaniVisheshPG2 = New System.Windows.Forms.PictureBox()
        Me.btnPrintPaniNew = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.btnPrint9AllParola = New System.Windows.Forms.PictureBox()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.btnPrintAllPG2Big = New System.Windows.Forms.PictureBox()
        Me.btnPrint9AllBigSpace = New System.Windows.Forms.PictureBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.btnPrint9PaniPG2Vasuli = New System.Windows.Forms.PictureBox()
        Me.btnPrint9GenPG2Vasuli = New System.Windows.Forms.PictureBox()
        Me.btnPrint9AllVasuli = New System.Windows.Forms.PictureBox()
        Me.btnLekh2Img = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.btn9K2Img = New System.Windows.Forms.PictureBox()
        Me.btnPrint9KImg = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.btnPrint9Pani = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.btnPrint9Gen = New System.Windows.Forms.PictureBox()
        Me.btn9AllPG = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.btnPnlPrintHide = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.btnNamuna10Img = New System.Windows.Forms.PictureBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.cbWaterConnection = New System.Windows.Forms.CheckBox()
        Me.cmbWaterConnection = New System.Windows.Forms.ComboBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbNotaxHide = New System.Windows.Forms.CheckBox()
        Me.cbSelAll = New System.Windows.Forms.CheckBox()
        Me.cbRemoveNilPani = New System.Windows.Forms.CheckBox()
        Me.cbSortByName = New System.Windows.Forms.CheckBox()
        Me.CBGross = New System.Windows.Forms.CheckBox()
        Me.cbThakit = New System.Windows.Forms.CheckBox()
        Me.cbEkun = New System.Windows.Forms.CheckBox()
        Me.cbChalu = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.cmbWC = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.pnlMainData = New System.Windows.Forms.Panel()
        Me.pnlNamuna9ColumnSetting = New System.Windows.Forms.Panel()
        Me.btnCloseColumnSetting = New System.Windows.Forms.Button()
        Me.btnSaveColumnSetting = New System.Windows.Forms.Button()
        Me.dgColumnSetting = New System.Windows.Forms.DataGridView()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.cbCheckAllRows = New System.Windows.Forms.CheckBox()
        Me.pnlPavti = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.btnPavtiAll = New System.Windows.Forms.Button()
        Me.btnPavtiShodha = New System.Windows.Forms.Button()
        Me.txtSearchPavti = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.dtEndDate = New System.Windows.Forms.DateTimePicker()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.dtStartDate = New System.Windows.Forms.DateTimePicker()
        Me.dgPavti = New System.Windows.Forms.DataGridView()
        Me.lblTotalPavtiAmount = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.pnlBalanceAmt = New System.Windows.Forms.Panel()
        Me.txtBallTotalDand = New System.Windows.Forms.TextBox()
        Me.txtBalTotalAll = New System.Windows.Forms.TextBox()
        Me.txtBalChaluTotal = New System.Windows.Forms.TextBox()
        Me.txtBalPendingTotal = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.txtBalTotalSut = New System.Windows.Forms.TextBox()
        Me.txtBalChaluSut = New System.Windows.Forms.TextBox()
        Me.txtBalTotalToiletKar = New System.Windows.Forms.TextBox()
        Me.txtBalPendingSut = New System.Windows.Forms.TextBox()
        Me.txtBalChaluToiletkar = New System.Windows.Forms.TextBox()
        Me.txtBalPendingToiletKar = New System.Windows.Forms.TextBox()
        Me.txtBalTotalSafaikar = New System.Windows.Forms.TextBox()
        Me.txtBalChaluSafaikar = New System.Windows.Forms.TextBox()
        Me.txtBalPendingSafaikar = New System.Windows.Forms.TextBox()
        Me.txtBalTotalVisheshPanikar = New System.Windows.Forms.TextBox()
        Me.txtBalChaluVisheshPanikar = New System.Windows.Forms.TextBox()
        Me.txtBalPendingVisheshPanikar = New System.Windows.Forms.TextBox()
        Me.txtBalTotalSamanyPanikar = New System.Windows.Forms.TextBox()
        Me.txtBalChaluSamanyPanikar = New System.Windows.Forms.TextBox()
        Me.txtBalPendingSamanyPanikar = New System.Windows.Forms.TextBox()
        Me.txtBalTotalArogykar = New System.Windows.Forms.TextBox()
        Me.txtBalChaluArogykar = New System.Windows.Forms.TextBox()
        Me.txtBalPendingArogya = New System.Windows.Forms.TextBox()
        Me.txtBalTotalDiwakar = New System.Windows.Forms.TextBox()
        Me.txtBalChaluDiwa = New System.Windows.Forms.TextBox()
        Me.txtBalPendingDiwa = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtBalTotalGhar = New System.Windows.Forms.TextBox()
        Me.txtBalChaluGhar = New System.Windows.Forms.TextBox()
        Me.txtBalDand = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtBalPendingGhar = New System.Windows.Forms.TextBox()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.imgClosePavti1 = New System.Windows.Forms.PictureBox()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.btnClosePavti1 = New System.Windows.Forms.Button()
        Me.btnPrintPavti1 = New System.Windows.Forms.Button()
        Me.btnDeletePavti1 = New System.Windows.Forms.Button()
        Me.btnBadalSave = New System.Windows.Forms.Button()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.txtTotalSut = New System.Windows.Forms.TextBox()
        Me.txtChaluSut = New System.Windows.Forms.TextBox()
        Me.txtPendingSut = New System.Windows.Forms.TextBox()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.btnCalculateBalance = New System.Windows.Forms.Button()
        Me.lblPavtiRowIndex = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtPavtiNo1 = New System.Windows.Forms.TextBox()
        Me.txtPavtiBookNo1 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.dtPavtiDate1 = New System.Windows.Forms.DateTimePicker()
        Me.txtTrID = New System.Windows.Forms.TextBox()
        Me.cmbPaymentMode = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtTotalDandAfterSut = New System.Windows.Forms.TextBox()
        Me.txtTotalDand = New System.Windows.Forms.TextBox()
        Me.txtAllTotalAfterSut = New System.Windows.Forms.TextBox()
        Me.txtTotalChaluAfterSut = New System.Windows.Forms.TextBox()
        Me.txtAllTotal = New System.Windows.Forms.TextBox()
        Me.txtTotalThakitAfterSut = New System.Windows.Forms.TextBox()
        Me.txtTotalChalu = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtTotalThakit = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.txtTotalToiletkar = New System.Windows.Forms.TextBox()
        Me.txtChaluToiletkar = New System.Windows.Forms.TextBox()
        Me.txtPendingToiletkar = New System.Windows.Forms.TextBox()
        Me.txtTotalSafaikar = New System.Windows.Forms.TextBox()
        Me.txtChaluSafaikar = New System.Windows.Forms.TextBox()
        Me.txtPendingSafaikar = New System.Windows.Forms.TextBox()
        Me.txtTotalVisheshPanikar = New System.Windows.Forms.TextBox()
        Me.txtChaluVisheshPanikar = New System.Windows.Forms.TextBox()
        Me.txtPendingVisheshPanikar = New System.Windows.Forms.TextBox()
        Me.txtTotalSamanyPanikar = New System.Windows.Forms.TextBox()
        Me.txtChaluSamanyPanikar = New System.Windows.Forms.TextBox()
        Me.txtPendingSamanyPanikar = New System.Windows.Forms.TextBox()
        Me.txtTotalArogya = New System.Windows.Forms.TextBox()
        Me.txtChaluArogya = New System.Windows.Forms.TextBox()
        Me.txtPendingArogya = New System.Windows.Forms.TextBox()
        Me.txtTotalDiwa = New System.Windows.Forms.TextBox()
        Me.txtChaluDiwa = New System.Windows.Forms.TextBox()
        Me.txtPendingDiwa = New System.Windows.Forms.TextBox()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtTotalGhar = New System.Windows.Forms.TextBox()
        Me.txtChaluGhar = New System.Windows.Forms.TextBox()
        Me.txtDand = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtPendingGhar = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.ColID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSRNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColPropNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColPendingGhar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColDand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChaluGhar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotalGhar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColPendingDiwa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChaluDiwa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotalDiwa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPendingHelth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColChaluHelth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTotalHelth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPendingWater = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColChaluWater = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotalPani = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPendingWaterVishesh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColChaluWaterVishesh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotalPaniVishesh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colThakitSafai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColChaluSafai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTotalSafai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPendingToilet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChaluToilet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotalToilet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colWarantFee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColNoticeFee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colGross = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ColEditMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgNamuna9Total = New System.Windows.Forms.DataGridView()
        Me.pnlVasuli = New System.Windows.Forms.Panel()
        Me.dgNamuna10 = New System.Windows.Forms.DataGridView()
        Me.ColDBID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliSR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColVasuliThakitGhar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliDand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliChaluGhar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliEkunGhar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliThakitDiwa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliChaluDiwa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliEkunDiwa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliThakitHelthKar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliChaluHelthKar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliEkunHelthKar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliThakitPaniKar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliChaluPaniKar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliEkunPanikar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliThakitPaniKarVishesh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliChaluPaniKarVishesh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliEkunPaniKarVishesh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliThakitSafai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliChaluSafai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliEkunSafai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVasuliEkun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlVasuliDetails = New System.Windows.Forms.Panel()
        Me.btnPaymentHistory = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtPavtiBookNo = New System.Windows.Forms.TextBox()
        Me.dtVasuliDate = New System.Windows.Forms.DateTimePicker()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtVasuliPavtiNo = New System.Windows.Forms.TextBox()
        Me.lblVasuliID = New System.Windows.Forms.Label()
        Me.pnlButton = New System.Windows.Forms.Panel()
        Me.btnSaveVasuliData = New System.Windows.Forms.PictureBox()
        Me.btnPrintGharImg = New System.Windows.Forms.PictureBox()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.pnlMinimize = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblSql = New System.Windows.Forms.Label()
        Me.lblSql1 = New System.Windows.Forms.Label()
        Me.cbDiwa1 = New System.Windows.Forms.CheckBox()
        Me.cbArogya1 = New System.Windows.Forms.CheckBox()
        Me.cbGhar1 = New System.Windows.Forms.CheckBox()
        Me.cbPani1 = New System.Windows.Forms.CheckBox()
        Me.btnFill1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnBharaImg = New System.Windows.Forms.PictureBox()
        Me.btnHidePanel = New System.Windows.Forms.Button()
        Me.pnlSide = New System.Windows.Forms.Panel()
        Me.pnlApplyScheme = New System.Windows.Forms.Panel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.lblSutApplied = New System.Windows.Forms.Label()
        Me.cmbSchemeID = New System.Windows.Forms.ComboBox()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.btnApplyScheme = New System.Windows.Forms.Button()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtDiscount = New System.Windows.Forms.TextBox()
        Me.cmbScheme = New System.Windows.Forms.ComboBox()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.btnHideSutPanel = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.btnSearchScheme = New System.Windows.Forms.PictureBox()
        Me.txtSearchScheme = New System.Windows.Forms.TextBox()
        Me.lblTotalSchemeMalmatta = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.pnlThakit.SuspendLayout()
        CType(Me.btnShowFindImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnUpdateImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAddNewNamuna9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpenPrintSettingImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.btnUpdateChangesImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRefreshDataImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        CType(Me.btnExitSearchImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSearchImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNamuna9.SuspendLayout()
        CType(Me.btnDeleteNamuna9Img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMakeAndSaveN9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHidePnlNamuna9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPrintSetting.SuspendLayout()
        Me.Panel85.SuspendLayout()
        CType(Me.imgPrint9KColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9AllPagewiseTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel75.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintLekhSut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9KSut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintPaniSut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintGenSut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9AllSut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.btnPrint9AllParolaWithSafaiBigSpacePG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9AllParolaWithSafaiBigSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPrint9KVishehPaniWithSafai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9GenVisheshPani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9AllParolaWithSafai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPrint9k2VisheshPaniwoSafai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9kParola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9PaniVisheshPG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintPaniNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9AllParola, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        CType(Me.btnPrintAllPG2Big, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9AllBigSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9PaniPG2Vasuli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9GenPG2Vasuli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9AllVasuli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLekh2Img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn9K2Img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9KImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9Pani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint9Gen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn9AllPG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.btnPnlPrintHide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNamuna10Img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel81.SuspendLayout()
        Me.pnlMainData.SuspendLayout()
        Me.pnlNamuna9ColumnSetting.SuspendLayout()
        CType(Me.dgColumnSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel86.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPavti.SuspendLayout()
        Me.Panel60.SuspendLayout()
        CType(Me.dgPavti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBalanceAmt.SuspendLayout()
        Me.Panel46.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgClosePavti1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel50.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgNamuna9Total, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVasuli.SuspendLayout()
        CType(Me.dgNamuna10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVasuliDetails.SuspendLayout()
        Me.pnlButton.SuspendLayout()
        CType(Me.btnSaveVasuliData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintGharImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel34.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBharaImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSide.SuspendLayout()
        Me.pnlApplyScheme.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel69.SuspendLayout()
        CType(Me.btnHideSutPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSearchScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblRowIndex)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.txtSun2)
        Me.Panel2.Controls.Add(Me.txtSun1)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.dt1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.cmbGram)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cmbTaluka)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.cmbDistrict)
        Me.Panel2.Location = New System.Drawing.Point(899, 205)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(730, 127)
        Me.Panel2.TabIndex = 1
        Me.Panel2.Visible = False
        '
        'lblRowIndex
        '
        Me.lblRowIndex.AutoSize = True
        Me.lblRowIndex.Font = New System.Drawing.Font("Arial Narrow", 12.0!)
        Me.lblRowIndex.Location = New System.Drawing.Point(702, 14)
        Me.lblRowIndex.Name = "lblRowIndex"
        Me.lblRowIndex.Size = New System.Drawing.Size(0, 20)
        Me.lblRowIndex.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(617, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 20)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "[%]"
        Me.Label6.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(584, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(29, 26)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.Text = "5"
        Me.TextBox1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(543, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 20)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "naM %"
        Me.Label5.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(450, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 20)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "rs"
        Me.Label28.Visible = False
        '
        'txtSun2
        '
        Me.txtSun2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSun2.Location = New System.Drawing.Point(472, 5)
        Me.txtSun2.Mask = "0000-0000"
        Me.txtSun2.Name = "txtSun2"
        Me.txtSun2.Size = New System.Drawing.Size(66, 22)
        Me.txtSun2.TabIndex = 2
        Me.txtSun2.Visible = False
        '
        'txtSun1
        '
        Me.txtSun1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSun1.Location = New System.Drawing.Point(379, 5)
        Me.txtSun1.Mask = "0000-0000"
        Me.txtSun1.Name = "txtSun1"
        Me.txtSun1.Size = New System.Drawing.Size(68, 22)
        Me.txtSun1.TabIndex = 1
        Me.txtSun1.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(308, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 20)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "lu"
        Me.Label27.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(38, 7)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(57, 20)
        Me.Label50.TabIndex = 13
        Me.Label50.Text = "fnukad %"
        '
        'dt1
        '
        Me.dt1.CustomFormat = "dd/MM/yyyy"
        Me.dt1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dt1.Location = New System.Drawing.Point(110, 4)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(113, 25)
        Me.dt1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "xzkeiapk;r %"
        Me.Label3.Visible = False
        '
        'cmbGram
        '
        Me.cmbGram.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGram.FormattingEnabled = True
        Me.cmbGram.Location = New System.Drawing.Point(110, 56)
        Me.cmbGram.Name = "cmbGram"
        Me.cmbGram.Size = New System.Drawing.Size(133, 28)
        Me.cmbGram.TabIndex = 5
        Me.cmbGram.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(306, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "rkyqdk %"
        Me.Label1.Visible = False
        '
        'cmbTaluka
        '
        Me.cmbTaluka.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTaluka.FormattingEnabled = True
        Me.cmbTaluka.Location = New System.Drawing.Point(379, 30)
        Me.cmbTaluka.Name = "cmbTaluka"
        Me.cmbTaluka.Size = New System.Drawing.Size(158, 28)
        Me.cmbTaluka.TabIndex = 4
        Me.cmbTaluka.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "ftYgk %"
        Me.Label2.Visible = False
        '
        'cmbDistrict
        '
        Me.cmbDistrict.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDistrict.FormattingEnabled = True
        Me.cmbDistrict.Location = New System.Drawing.Point(110, 29)
        Me.cmbDistrict.Name = "cmbDistrict"
        Me.cmbDistrict.Size = New System.Drawing.Size(133, 28)
        Me.cmbDistrict.TabIndex = 3
        Me.cmbDistrict.Visible = False
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(32767, -4321)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(90, 26)
        Me.txtTotal.TabIndex = 24
        Me.txtTotal.Visible = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32767, -4319)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 20)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "एकूण मालमत्ता :"
        Me.Label7.Visible = False
        '
        'cbGhar
        '
        Me.cbGhar.AutoSize = True
        Me.cbGhar.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGhar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbGhar.Location = New System.Drawing.Point(3, 5)
        Me.cbGhar.Name = "cbGhar"
        Me.cbGhar.Size = New System.Drawing.Size(41, 21)
        Me.cbGhar.TabIndex = 31
        Me.cbGhar.Text = "घर"
        Me.cbGhar.UseVisualStyleBackColor = True
        '
        'cbDiwa
        '
        Me.cbDiwa.AutoSize = True
        Me.cbDiwa.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDiwa.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbDiwa.Location = New System.Drawing.Point(45, 4)
        Me.cbDiwa.Name = "cbDiwa"
        Me.cbDiwa.Size = New System.Drawing.Size(47, 21)
        Me.cbDiwa.TabIndex = 32
        Me.cbDiwa.Text = "दिवा"
        Me.cbDiwa.UseVisualStyleBackColor = True
        '
        'cbArogya
        '
        Me.cbArogya.AutoSize = True
        Me.cbArogya.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbArogya.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbArogya.Location = New System.Drawing.Point(92, 4)
        Me.cbArogya.Name = "cbArogya"
        Me.cbArogya.Size = New System.Drawing.Size(60, 21)
        Me.cbArogya.TabIndex = 33
        Me.cbArogya.Text = "आरोग्य"
        Me.cbArogya.UseVisualStyleBackColor = True
        '
        'cbPani
        '
        Me.cbPani.AutoSize = True
        Me.cbPani.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPani.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbPani.Location = New System.Drawing.Point(150, 4)
        Me.cbPani.Name = "cbPani"
        Me.cbPani.Size = New System.Drawing.Size(49, 21)
        Me.cbPani.TabIndex = 34
        Me.cbPani.Text = "पाणी"
        Me.cbPani.UseVisualStyleBackColor = True
        '
        'pnlThakit
        '
        Me.pnlThakit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlThakit.BackColor = System.Drawing.Color.Transparent
        Me.pnlThakit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlThakit.Controls.Add(Me.btnFill)
        Me.pnlThakit.Controls.Add(Me.Label9)
        Me.pnlThakit.Controls.Add(Me.cbPani)
        Me.pnlThakit.Controls.Add(Me.cbGhar)
        Me.pnlThakit.Controls.Add(Me.cbArogya)
        Me.pnlThakit.Controls.Add(Me.cbDiwa)
        Me.pnlThakit.Location = New System.Drawing.Point(1110, -4363)
        Me.pnlThakit.Name = "pnlThakit"
        Me.pnlThakit.Size = New System.Drawing.Size(67, 31)
        Me.pnlThakit.TabIndex = 35
        Me.pnlThakit.Visible = False
        '
        'btnFill
        '
        Me.btnFill.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnFill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFill.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFill.ForeColor = System.Drawing.Color.Navy
        Me.btnFill.Location = New System.Drawing.Point(197, 1)
        Me.btnFill.Name = "btnFill"
        Me.btnFill.Size = New System.Drawing.Size(64, 28)
        Me.btnFill.TabIndex = 36
        Me.btnFill.Text = "भरा"
        Me.btnFill.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(264, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(495, 20)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "जर थकीत मध्ये चालू चे आकडे भरायचे असतीन तर येथे मार्क करा व भरा हे बटन दाबा."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 21)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "गाव :"
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(57, 8)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(140, 29)
        Me.cmbVillage.TabIndex = 6
        '
        'cbNoticeFees
        '
        Me.cbNoticeFees.AutoSize = True
        Me.cbNoticeFees.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNoticeFees.Location = New System.Drawing.Point(314, 46)
        Me.cbNoticeFees.Name = "cbNoticeFees"
        Me.cbNoticeFees.Size = New System.Drawing.Size(121, 24)
        Me.cbNoticeFees.TabIndex = 25
        Me.cbNoticeFees.Text = "नोटीस फी लावा "
        Me.cbNoticeFees.UseVisualStyleBackColor = True
        '
        'cbWarantFees
        '
        Me.cbWarantFees.AutoSize = True
        Me.cbWarantFees.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbWarantFees.Location = New System.Drawing.Point(205, 46)
        Me.cbWarantFees.Name = "cbWarantFees"
        Me.cbWarantFees.Size = New System.Drawing.Size(109, 24)
        Me.cbWarantFees.TabIndex = 26
        Me.cbWarantFees.Text = "वारंट फी लावा"
        Me.cbWarantFees.UseVisualStyleBackColor = True
        '
        'btnShowFindImg
        '
        Me.btnShowFindImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowFindImg.Image = My.Resources.Resources.Find_Name1
        Me.btnShowFindImg.Location = New System.Drawing.Point(605, 2)
        Me.btnShowFindImg.Name = "btnShowFindImg"
        Me.btnShowFindImg.Size = New System.Drawing.Size(106, 38)
        Me.btnShowFindImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnShowFindImg.TabIndex = 121
        Me.btnShowFindImg.TabStop = False
        '
        'btnShowImg
        '
        Me.btnShowImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowImg.Image = My.Resources.Resources.mahitiDakhwaBlue2
        Me.btnShowImg.Location = New System.Drawing.Point(244, 2)
        Me.btnShowImg.Name = "btnShowImg"
        Me.btnShowImg.Size = New System.Drawing.Size(106, 38)
        Me.btnShowImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnShowImg.TabIndex = 120
        Me.btnShowImg.TabStop = False
        '
        'cmbSal
        '
        Me.cmbSal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSal.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbSal.FormattingEnabled = True
        Me.cmbSal.Location = New System.Drawing.Point(57, 41)
        Me.cmbSal.Name = "cmbSal"
        Me.cmbSal.Size = New System.Drawing.Size(140, 29)
        Me.cmbSal.TabIndex = 122
        '
        'btnUpdateImg
        '
        Me.btnUpdateImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateImg.Image = My.Resources.Resources.SaveBtnAll_copy
        Me.btnUpdateImg.Location = New System.Drawing.Point(885, 2)
        Me.btnUpdateImg.Name = "btnUpdateImg"
        Me.btnUpdateImg.Size = New System.Drawing.Size(106, 38)
        Me.btnUpdateImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnUpdateImg.TabIndex = 119
        Me.btnUpdateImg.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(4, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 21)
        Me.Label14.TabIndex = 123
        Me.Label14.Text = "साल :"
        '
        'btnExitImg
        '
        Me.btnExitImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExitImg.Image = My.Resources.Resources.bandKaraRed
        Me.btnExitImg.Location = New System.Drawing.Point(1025, 2)
        Me.btnExitImg.Name = "btnExitImg"
        Me.btnExitImg.Size = New System.Drawing.Size(106, 38)
        Me.btnExitImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExitImg.TabIndex = 131
        Me.btnExitImg.TabStop = False
        '
        'btnAddNewNamuna9
        '
        Me.btnAddNewNamuna9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddNewNamuna9.Image = My.Resources.Resources.btnNewN9_copy1
        Me.btnAddNewNamuna9.Location = New System.Drawing.Point(384, 2)
        Me.btnAddNewNamuna9.Name = "btnAddNewNamuna9"
        Me.btnAddNewNamuna9.Size = New System.Drawing.Size(187, 38)
        Me.btnAddNewNamuna9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnAddNewNamuna9.TabIndex = 124
        Me.btnAddNewNamuna9.TabStop = False
        '
        'btnOpenPrintSettingImg
        '
        Me.btnOpenPrintSettingImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOpenPrintSettingImg.Image = My.Resources.Resources.PrintKara
        Me.btnOpenPrintSettingImg.Location = New System.Drawing.Point(745, 2)
        Me.btnOpenPrintSettingImg.Name = "btnOpenPrintSettingImg"
        Me.btnOpenPrintSettingImg.Size = New System.Drawing.Size(106, 38)
        Me.btnOpenPrintSettingImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnOpenPrintSettingImg.TabIndex = 132
        Me.btnOpenPrintSettingImg.TabStop = False
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.Transparent
        Me.pnlTop.BackgroundImage = My.Resources.Resources.bg6
        Me.pnlTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTop.Controls.Add(Me.Button5)
        Me.pnlTop.Controls.Add(Me.lblRemoveSut)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
