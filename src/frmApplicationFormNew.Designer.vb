Partial Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cbDiwakar = New System.Windows.Forms.CheckBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.txtKhaliJagaDar = New System.Windows.Forms.TextBox()
        Me.cmbMalmattaKhaliJaga = New System.Windows.Forms.ComboBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Panel90 = New System.Windows.Forms.Panel()
        Me.cbSafaiKar = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtChatrusima4 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel89 = New System.Windows.Forms.Panel()
        Me.txtChatrusima3 = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtConstructionArea2 = New System.Windows.Forms.TextBox()
        Me.cbNoTax = New System.Windows.Forms.CheckBox()
        Me.txtPropNo = New System.Windows.Forms.TextBox()
        Me.txtChatrusima2 = New System.Windows.Forms.TextBox()
        Me.lblID = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSrNo = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.txtChatrusima1 = New System.Windows.Forms.TextBox()
        Me.txtConstructionArea_2 = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.cbToiletKar = New System.Windows.Forms.CheckBox()
        Me.txtConstArea_1 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.txtTotalArea = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel104 = New System.Windows.Forms.Panel()
        Me.Panel103 = New System.Windows.Forms.Panel()
        Me.Panel102 = New System.Windows.Forms.Panel()
        Me.Panel101 = New System.Windows.Forms.Panel()
        Me.Panel100 = New System.Windows.Forms.Panel()
        Me.pnlSideInfo = New System.Windows.Forms.Panel()
        Me.Panel99 = New System.Windows.Forms.Panel()
        Me.Panel95 = New System.Windows.Forms.Panel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.txtAdharNumber = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.cmbMalakID = New System.Windows.Forms.ComboBox()
        Me.cmbDharakNo = New System.Windows.Forms.ComboBox()
        Me.txtNAme = New System.Windows.Forms.ComboBox()
        Me.txtMalakID = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.txtMobileNumber = New System.Windows.Forms.TextBox()
        Me.lblKhaliJaminDar = New System.Windows.Forms.Label()
        Me.txtWifeName = New System.Windows.Forms.TextBox()
        Me.txtCTsurveyNo = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtBhogwatdar = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRoadName = New System.Windows.Forms.TextBox()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtFixTax = New System.Windows.Forms.TextBox()
        Me.CbFixTax = New System.Windows.Forms.CheckBox()
        Me.cmbWaterConnection1 = New System.Windows.Forms.ComboBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.txtShera = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.cmbGharkul = New System.Windows.Forms.ComboBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.cmbWaterConnection = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbLatrin = New System.Windows.Forms.ComboBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.btnRemoveItemsImg = New System.Windows.Forms.PictureBox()
        Me.Panel87 = New System.Windows.Forms.Panel()
        Me.btnUpdateTIPImg = New System.Windows.Forms.PictureBox()
        Me.txtMalmattaVarnanTip = New System.Windows.Forms.TextBox()
        Me.btnCalcTotal = New System.Windows.Forms.PictureBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Panel82 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnAddItemsImg = New System.Windows.Forms.PictureBox()
        Me.btnRemoveItem = New System.Windows.Forms.Button()
        Me.txtConYear = New System.Windows.Forms.ComboBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lstBharank = New System.Windows.Forms.ListBox()
        Me.lstMajla = New System.Windows.Forms.ListBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.cmbBharank = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cmbMajla = New System.Windows.Forms.ComboBox()
        Me.lstConYear = New System.Windows.Forms.ListBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnAddItems = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.lstConstructionTypeSide2 = New System.Windows.Forms.ListBox()
        Me.lstConstructionTypeSide1 = New System.Windows.Forms.ListBox()
        Me.lstConstructionType1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbConstructionType = New System.Windows.Forms.ComboBox()
        Me.txtConstructionTypeSide2 = New System.Windows.Forms.TextBox()
        Me.txtConstructionTypeSide1 = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtConstructionArea1 = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.txtPendingTax = New System.Windows.Forms.TextBox()
        Me.pbQRCode = New System.Windows.Forms.PictureBox()
        Me.btnUpdateConstDetails = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.pnlTopButton = New System.Windows.Forms.Panel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.btnShowPrintPanel = New System.Windows.Forms.PictureBox()
        Me.btnExitImg = New System.Windows.Forms.PictureBox()
        Me.btnTransferImg = New System.Windows.Forms.PictureBox()
        Me.btnDeleteImg = New System.Windows.Forms.PictureBox()
        Me.btnUpdateImg = New System.Windows.Forms.PictureBox()
        Me.btnSaveImg = New System.Windows.Forms.PictureBox()
        Me.btnNewImg = New System.Windows.Forms.PictureBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.btnFerfar = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.btnPrintRange = New System.Windows.Forms.Button()
        Me.BTNUPDATE = New System.Windows.Forms.Button()
        Me.BTNEXIT = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnPrintFormImg = New System.Windows.Forms.PictureBox()
        Me.btnPrintRangeImg = New System.Windows.Forms.PictureBox()
        Me.btnPrintP2Img = New System.Windows.Forms.PictureBox()
        Me.btnPrintP1Img = New System.Windows.Forms.PictureBox()
        Me.btnPrintImg = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.txtConstructionYear1 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtConstructionYear = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtFirstFloorSide2 = New System.Windows.Forms.TextBox()
        Me.txtSecondFloorSide2 = New System.Windows.Forms.TextBox()
        Me.txtSecondFloorSide1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtFirstFloorSide1 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblSql = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtSun2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtSun1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnSearchWindow = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbGram = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTaluka = New System.Windows.Forms.ComboBox()
        Me.cmbDistrict = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtConstructionTotalYear1 = New System.Windows.Forms.TextBox()
        Me.txtConstructionTypeCatagery = New System.Windows.Forms.TextBox()
        Me.lstConstructionTypeCatagery = New System.Windows.Forms.ListBox()
        Me.btnBuildTable = New System.Windows.Forms.Button()
        Me.txtConstructionTotalYear = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Panel72 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnStopUpdateImg = New System.Windows.Forms.PictureBox()
        Me.btnStartUpdateImg = New System.Windows.Forms.PictureBox()
        Me.btnSearchImg = New System.Windows.Forms.PictureBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.cmbsr = New System.Windows.Forms.ListBox()
        Me.cmbVillage1 = New System.Windows.Forms.ComboBox()
        Me.lblTotalRecords = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmbList = New System.Windows.Forms.ListBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.lblConstructionAreaSQFTRate5 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSQFTRate4 = New System.Windows.Forms.Label()
        Me.lblBhumiTax5 = New System.Windows.Forms.Label()
        Me.lblHomeTax5 = New System.Windows.Forms.Label()
        Me.lblBhumiTax4 = New System.Windows.Forms.Label()
        Me.lblHomeTax4 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideB5 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideA5 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideB4 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideA4 = New System.Windows.Forms.Label()
        Me.lblOption = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lblSecondFloor = New System.Windows.Forms.Label()
        Me.lblFirstFloor = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.lblTotalTaxGross = New System.Windows.Forms.Label()
        Me.lblWaterTaxGross = New System.Windows.Forms.Label()
        Me.lblHealthTaxGross = New System.Windows.Forms.Label()
        Me.lblElectricityTaxGross = New System.Windows.Forms.Label()
        Me.lblGruhAndBhumiTaxGross = New System.Windows.Forms.Label()
        Me.lblConstructionAreaGross = New System.Windows.Forms.Label()
        Me.lblTotalPlotAreaGross = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.lblTotalTax3 = New System.Windows.Forms.Label()
        Me.lblTotalTax2 = New System.Windows.Forms.Label()
        Me.lblTotalTax1 = New System.Windows.Forms.Label()
        Me.lblSpecialWaterTax3 = New System.Windows.Forms.Label()
        Me.lblSpecialWaterTax2 = New System.Windows.Forms.Label()
        Me.lblSpecialWaterTax1 = New System.Windows.Forms.Label()
        Me.lblNormalWaterTax3 = New System.Windows.Forms.Label()
        Me.lblNormalWaterTax2 = New System.Windows.Forms.Label()
        Me.lblNormalWaterTax1 = New System.Windows.Forms.Label()
        Me.lblHealthTax3 = New System.Windows.Forms.Label()
        Me.lblHealthTax2 = New System.Windows.Forms.Label()
        Me.lblHealthTax1 = New System.Windows.Forms.Label()
        Me.lblElectricTax3 = New System.Windows.Forms.Label()
        Me.lblElectricTax2 = New System.Windows.Forms.Label()
        Me.lblElectricTax1 = New System.Windows.Forms.Label()
        Me.lblBhumiTax3 = New System.Windows.Forms.Label()
        Me.lblBhumiTax2 = New System.Windows.Forms.Label()
        Me.lblBhumiTax1 = New System.Windows.Forms.Label()
        Me.lblHomeTax3 = New System.Windows.Forms.Label()
        Me.lblHomeTax2 = New System.Windows.Forms.Label()
        Me.lblHomeTax1 = New System.Windows.Forms.Label()
        Me.lblEmptyPlotSQFTRate3 = New System.Windows.Forms.Label()
        Me.lblEmptyPlotSQFTRate2 = New System.Windows.Forms.Label()
        Me.lblEmptyPlotSQFTRate1 = New System.Windows.Forms.Label()
        Me.lblEmptyPlotAreaSQFT3 = New System.Windows.Forms.Label()
        Me.lblEmptyPlotAreaSQFT2 = New System.Windows.Forms.Label()
        Me.lblEmptyPlotAreaSQFT1 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSQFTRate3 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSQFTRate2 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSQFTRate1 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideB3 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideA3 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideB2 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideA2 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideB1 = New System.Windows.Forms.Label()
        Me.lblConstructionAreaSideA1 = New System.Windows.Forms.Label()
        Me.lblTotalPlotAreaSideb3 = New System.Windows.Forms.Label()
        Me.lblTotalPlotAreaSideA3 = New System.Windows.Forms.Label()
        Me.lblTotalPlotAreaSideb2 = New System.Windows.Forms.Label()
        Me.lblTotalPlotAreaSideA2 = New System.Windows.Forms.Label()
        Me.lblTotalPlotAreaSideb1 = New System.Windows.Forms.Label()
        Me.lblTotalPlotAreaSideA1 = New System.Windows.Forms.Label()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lblConstructionType3 = New System.Windows.Forms.Label()
        Me.lblConstructionType2 = New System.Windows.Forms.Label()
        Me.lblConstructionType1 = New System.Windows.Forms.Label()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.lblPlotSide4 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.lblPlotSide3 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.lblPlotSide2 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.lblPlotSide1 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Panel73 = New System.Windows.Forms.Panel()
        Me.lstCode = New System.Windows.Forms.ListBox()
        Me.cmbDistrict1 = New System.Windows.Forms.ComboBox()
        Me.cmbTaluka1 = New System.Windows.Forms.ComboBox()
        Me.cmbGram1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LstYear = New System.Windows.Forms.ListBox()
        Me.lstKaracheDar = New System.Windows.Forms.ListBox()
        Me.lstBhandwaliMulya = New System.Windows.Forms.ListBox()
        Me.lstFillGhasaraRate = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lstConstTotalYear = New System.Windows.Forms.ListBox()
        Me.lstkarachedar1 = New System.Windows.Forms.ListBox()
        Me.lstRAte = New System.Windows.Forms.ListBox()
        Me.lstGhasaraRate = New System.Windows.Forms.ListBox()
        Me.lstMajlaType = New System.Windows.Forms.ListBox()
        Me.lstConstID = New System.Windows.Forms.ListBox()
        Me.lsttmpConstType = New System.Windows.Forms.ListBox()
        Me.tmpConstTypeMixed = New System.Windows.Forms.ListBox()
        Me.lstMajlaIndex = New System.Windows.Forms.ListBox()
        Me.lstBhMulya = New System.Windows.Forms.ListBox()
        Me.lstBhMulyaAfterGhasara = New System.Windows.Forms.ListBox()
        Me.lstTmpBharank = New System.Windows.Forms.ListBox()
        Me.btnAutoUpdate = New System.Windows.Forms.Button()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.lstTmpMalmattaVarnanTIP = New System.Windows.Forms.ListBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlPrintSetting = New System.Windows.Forms.Panel()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.btnPrintRangeImgVisheshPaniCad = New System.Windows.Forms.PictureBox()
        Me.btnPrintCadImg = New System.Windows.Forms.PictureBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.btnPrintRangeImgVisheshPani = New System.Windows.Forms.PictureBox()
        Me.btnPrint1Img = New System.Windows.Forms.PictureBox()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.Panel88 = New System.Windows.Forms.Panel()
        Me.Panel91 = New System.Windows.Forms.Panel()
        Me.Panel92 = New System.Windows.Forms.Panel()
        Me.Panel93 = New System.Windows.Forms.Panel()
        Me.btnPnlPrintHide = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Panel94 = New System.Windows.Forms.Panel()
        Me.Panel96 = New System.Windows.Forms.Panel()
        Me.Panel97 = New System.Windows.Forms.Panel()
        Me.Panel98 = New System.Windows.Forms.Panel()
        Me.cbWaterConnection = New System.Windows.Forms.CheckBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.tbImages = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.PbAutoCad = New System.Windows.Forms.PictureBox()
        Me.btnBrowseCadImage = New System.Windows.Forms.Button()
        Me.lblFileNameCad = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.pbImage = New System.Windows.Forms.PictureBox()
        Me.btnBrowseImage = New System.Windows.Forms.Button()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblConstAreaWoMajla = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.lblPanipattiTotalSpecial = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.lblPaniPattiSpecial = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.lblToiletTotal = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.lblToilet = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.lblSafaiKarTotal = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.lblSafaiKar = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.btnUpdateImg1 = New System.Windows.Forms.PictureBox()
        Me.btnAddRow1 = New System.Windows.Forms.PictureBox()
        Me.pnlImg = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.btnAddRow = New System.Windows.Forms.Button()
        Me.btnUpdateImages = New System.Windows.Forms.Button()
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.colDel = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colDName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColPAth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnBw = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lblTotalTotal = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.lblPanipattiTotal = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.lblPaniPatti = New System.Windows.Forms.Label()
        Me.lblArogyakarTotal = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.lblArogyakar = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.lblDiwabatti = New System.Windows.Forms.Label()
        Me.lblDiwabattiTotal = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.lblGharpatti = New System.Windows.Forms.Label()
        Me.lblGhgarpattiTotal = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.lblKarachaDar = New System.Windows.Forms.Label()
        Me.lblKaracheDarTotal = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.lblBhandwaliMulya = New System.Windows.Forms.Label()
        Me.lblBhandwaliMulyTotal = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.lblBuildingBharank = New System.Windows.Forms.Label()
        Me.lblGhasaraRate = New System.Windows.Forms.Label()
        Me.lblConstructionRateSqFT = New System.Windows.Forms.Label()
        Me.lblBuildingRateSqFT = New System.Windows.Forms.Label()
        Me.lblJaminSqFT = New System.Windows.Forms.Label()
        Me.lblAreaSqFT = New System.Windows.Forms.Label()
        Me.lblConstructionYear = New System.Windows.Forms.Label()
        Me.lblMalmattaVarnan = New System.Windows.Forms.Label()
        Me.lblBhogwatdarName = New System.Windows.Forms.Label()
        Me.lblOwnerName = New System.Windows.Forms.Label()
        Me.lblPropertyNo = New System.Windows.Forms.Label()
        Me.lblCitySurvey = New System.Windows.Forms.Label()
        Me.lblRoadName = New System.Windows.Forms.Label()
        Me.lblsrno = New System.Windows.Forms.Label()
        Me.lblConstructionTotal = New System.Windows.Forms.Label()
        Me.lblImaratTotal = New System.Windows.Forms.Label()
        Me.lblJaminTotal = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.lblConstructionRateSqMeter = New System.Windows.Forms.Label()
        Me.lblBuildingRateSqMeter = New System.Windows.Forms.Label()
        Me.lblJaminSqMeter = New System.Windows.Forms.Label()
        Me.lblAreaSqMeterTotal = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.lblQRCodePath = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.btnRemoveItemsImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnUpdateTIPImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCalcTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAddItemsImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.pbQRCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTopButton.SuspendLayout()
        CType(Me.btnShowPrintPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTransferImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDeleteImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnUpdateImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSaveImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNewImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintFormImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintRangeImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintP2Img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintP1Img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        CType(Me.btnStopUpdateImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStartUpdateImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSearchImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel47.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlPrintSetting.SuspendLayout()
        Me.Panel31.SuspendLayout()
        CType(Me.btnPrintRangeImgVisheshPaniCad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintCadImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintRangeImgVisheshPani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint1Img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel93.SuspendLayout()
        CType(Me.btnPnlPrintHide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tbImages.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.PbAutoCad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.btnUpdateImg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAddRow1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlImg.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.bg6
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.cbDiwakar)
        Me.Panel1.Controls.Add(Me.Label162)
        Me.Panel1.Controls.Add(Me.Label154)
        Me.Panel1.Controls.Add(Me.txtKhaliJagaDar)
        Me.Panel1.Controls.Add(Me.cmbMalmattaKhaliJaga)
        Me.Panel1.Controls.Add(Me.Panel23)
        Me.Panel1.Controls.Add(Me.Label148)
        Me.Panel1.Controls.Add(Me.Panel90)
        Me.Panel1.Controls.Add(Me.cbSafaiKar)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtChatrusima4)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Panel89)
        Me.Panel1.Controls.Add(Me.txtChatrusima3)
        Me.Panel1.Controls.Add(Me.Label140)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtConstructionArea2)
        Me.Panel1.Controls.Add(Me.cbNoTax)
        Me.Panel1.Controls.Add(Me.txtPropNo)
        Me.Panel1.Controls.Add(Me.txtChatrusima2)
        Me.Panel1.Controls.Add(Me.lblID)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtSrNo)
        Me.Panel1.Controls.Add(Me.Label134)
        Me.Panel1.Controls.Add(Me.txtChatrusima1)
        Me.Panel1.Controls.Add(Me.txtConstructionArea_2)
        Me.Panel1.Controls.Add(Me.Label133)
        Me.Panel1.Controls.Add(Me.cbToiletKar)
        Me.Panel1.Controls.Add(Me.txtConstArea_1)
        Me.Panel1.Controls.Add(Me.Label129)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.txtTotalArea)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.cmbVillage)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.txtConstructionArea1)
        Me.Panel1.Controls.Add(Me.Label130)
        Me.Panel1.Controls.Add(Me.txtPendingTax)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(834, 656)
        Me.Panel1.TabIndex = 0
        '
        'cbDiwakar
        '
        Me.cbDiwakar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbDiwakar.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDiwakar.Location = New System.Drawing.Point(669, 219)
        Me.cbDiwakar.Name = "cbDiwakar"
        Me.cbDiwakar.Size = New System.Drawing.Size(155, 47)
        Me.cbDiwakar.TabIndex = 164
        Me.cbDiwakar.Text = "दिवा / आरोग्य कर काढा"
        Me.cbDiwakar.UseVisualStyleBackColor = True
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label162.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(669, 190)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(161, 26)
        Me.Label162.TabIndex = 163
        Me.Label162.Text = ":: इतर सेटिंग्ज ::"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Arial Unicode MS", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(5, 358)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(354, 23)
        Me.Label154.TabIndex = 162
        Me.Label154.Text = "मालमत्तेसाठी लागत असणारे खाली जागा व दर निवडा :"
        '
        'txtKhaliJagaDar
        '
        Me.txtKhaliJagaDar.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKhaliJagaDar.Location = New System.Drawing.Point(592, 356)
        Me.txtKhaliJagaDar.Name = "txtKhaliJagaDar"
        Me.txtKhaliJagaDar.Size = New System.Drawing.Size(55, 27)
        Me.txtKhaliJagaDar.TabIndex = 6
        '
        'cmbMalmattaKhaliJaga
        '
        Me.cmbMalmattaKhaliJaga.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMalmattaKhaliJaga.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMalmattaKhaliJaga.FormattingEnabled = True
        Me.cmbMalmattaKhaliJaga.ItemHeight = 16
        Me.cmbMalmattaKhaliJaga.Items.AddRange(New Object() {"सामान्य पणीकर", "घरघुती नळ", "व्यावसायिक नळ", "कारस पात्र नसलेली इमारत"})
        Me.cmbMalmattaKhaliJaga.Location = New System.Drawing.Point(360, 357)
        Me.cmbMalmattaKhaliJaga.Name = "cmbMalmattaKhaliJaga"
        Me.cmbMalmattaKhaliJaga.Size = New System.Drawing.Size(228, 24)
        Me.cmbMalmattaKhaliJaga.TabIndex = 161
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Black
        Me.Panel23.Location = New System.Drawing.Point(0, 351)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(835, 2)
        Me.Panel23.TabIndex = 160
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label148.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Location = New System.Drawing.Point(295, 190)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(370, 25)
        Me.Label148.TabIndex = 128
        Me.Label148.Text = "चातुर्सिमा"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.DarkGray
        Me.Panel90.Location = New System.Drawing.Point(666, 189)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(2, 165)
        Me.Panel90.TabIndex = 127
        '
        'cbSafaiKar
        '
        Me.cbSafaiKar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbSafaiKar.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSafaiKar.Location = New System.Drawing.Point(669, 269)
        Me.cbSafaiKar.Name = "cbSafaiKar"
        Me.cbSafaiKar.Size = New System.Drawing.Size(155, 23)
        Me.cbSafaiKar.TabIndex = 22
        Me.cbSafaiKar.Text = "सफाई कर लावा"
        Me.cbSafaiKar.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(297, 320)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 18)
        Me.Label14.TabIndex = 84
        Me.Label14.Text = "दक्षिण"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(296, 255)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 18)
        Me.Label16.TabIndex = 86
        Me.Label16.Text = "पश्चिम"
        '
        'txtChatrusima4
        '
        Me.txtChatrusima4.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChatrusima4.Location = New System.Drawing.Point(343, 320)
        Me.txtChatrusima4.Name = "txtChatrusima4"
        Me.txtChatrusima4.Size = New System.Drawing.Size(317, 24)
        Me.txtChatrusima4.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(304, 288)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 18)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "उत्तर"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(-1, 190)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(292, 25)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = "एकूण जागेचे क्षेत्रफळ"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.DarkGray
        Me.Panel89.Location = New System.Drawing.Point(292, 190)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(2, 161)
        Me.Panel89.TabIndex = 108
        '
        'txtChatrusima3
        '
        Me.txtChatrusima3.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChatrusima3.Location = New System.Drawing.Point(343, 288)
        Me.txtChatrusima3.Name = "txtChatrusima3"
        Me.txtChatrusima3.Size = New System.Drawing.Size(317, 24)
        Me.txtChatrusima3.TabIndex = 10
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Navy
        Me.Label140.Location = New System.Drawing.Point(8, 290)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(52, 23)
        Me.Label140.TabIndex = 6
        Me.Label140.Text = "एकूण :"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(313, 224)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 18)
        Me.Label15.TabIndex = 85
        Me.Label15.Text = "पूर्व"
        '
        'txtConstructionArea2
        '
        Me.txtConstructionArea2.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConstructionArea2.Location = New System.Drawing.Point(156, 253)
        Me.txtConstructionArea2.Name = "txtConstructionArea2"
        Me.txtConstructionArea2.Size = New System.Drawing.Size(65, 33)
        Me.txtConstructionArea2.TabIndex = 5
        Me.txtConstructionArea2.Text = "0"
        Me.txtConstructionArea2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbNoTax
        '
        Me.cbNoTax.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbNoTax.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNoTax.Location = New System.Drawing.Point(669, 322)
        Me.cbNoTax.Name = "cbNoTax"
        Me.cbNoTax.Size = New System.Drawing.Size(155, 24)
        Me.cbNoTax.TabIndex = 21
        Me.cbNoTax.Text = "कर लागू नाही"
        Me.cbNoTax.UseVisualStyleBackColor = True
        '
        'txtPropNo
        '
        Me.txtPropNo.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPropNo.Location = New System.Drawing.Point(670, 1)
        Me.txtPropNo.Name = "txtPropNo"
        Me.txtPropNo.Size = New System.Drawing.Size(161, 28)
        Me.txtPropNo.TabIndex = 1
        '
        'txtChatrusima2
        '
        Me.txtChatrusima2.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChatrusima2.Location = New System.Drawing.Point(343, 255)
        Me.txtChatrusima2.Name = "txtChatrusima2"
        Me.txtChatrusima2.Size = New System.Drawing.Size(317, 24)
        Me.txtChatrusima2.TabIndex = 9
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(709, 357)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(14, 16)
        Me.lblID.TabIndex = 126
        Me.lblID.Text = "--"
        Me.lblID.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(549, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 21)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "मालमत्ता क्रमांक :"
        '
        'txtSrNo
        '
        Me.txtSrNo.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSrNo.Location = New System.Drawing.Point(435, 1)
        Me.txtSrNo.Name = "txtSrNo"
        Me.txtSrNo.Size = New System.Drawing.Size(105, 27)
        Me.txtSrNo.TabIndex = 0
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Purple
        Me.Label134.Location = New System.Drawing.Point(224, 232)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(64, 21)
        Me.Label134.TabIndex = 102
        Me.Label134.Text = "दक्षिण"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtChatrusima1
        '
        Me.txtChatrusima1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChatrusima1.Location = New System.Drawing.Point(343, 224)
        Me.txtChatrusima1.Name = "txtChatrusima1"
        Me.txtChatrusima1.Size = New System.Drawing.Size(317, 24)
        Me.txtChatrusima1.TabIndex = 8
        '
        'txtConstructionArea_2
        '
        Me.txtConstructionArea_2.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConstructionArea_2.Location = New System.Drawing.Point(223, 253)
        Me.txtConstructionArea_2.Name = "txtConstructionArea_2"
        Me.txtConstructionArea_2.Size = New System.Drawing.Size(65, 33)
        Me.txtConstructionArea_2.TabIndex = 6
        Me.txtConstructionArea_2.Text = "0"
        Me.txtConstructionArea_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Purple
        Me.Label133.Location = New System.Drawing.Point(74, 232)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(65, 21)
        Me.Label133.TabIndex = 100
        Me.Label133.Text = "पश्चिम"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbToiletKar
        '
        Me.cbToiletKar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbToiletKar.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbToiletKar.Location = New System.Drawing.Point(669, 295)
        Me.cbToiletKar.Name = "cbToiletKar"
        Me.cbToiletKar.Size = New System.Drawing.Size(155, 24)
        Me.cbToiletKar.TabIndex = 23
        Me.cbToiletKar.Text = "शौचालय कर लावा"
        Me.cbToiletKar.UseVisualStyleBackColor = True
        '
        'txtConstArea_1
        '
        Me.txtConstArea_1.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConstArea_1.Location = New System.Drawing.Point(71, 253)
        Me.txtConstArea_1.Name = "txtConstArea_1"
        Me.txtConstArea_1.Size = New System.Drawing.Size(65, 33)
        Me.txtConstArea_1.TabIndex = 4
        Me.txtConstArea_1.Text = "0"
        Me.txtConstArea_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Purple
        Me.Label129.Location = New System.Drawing.Point(158, 232)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(63, 21)
        Me.Label129.TabIndex = 98
        Me.Label129.Text = "उत्तर"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Purple
        Me.Label95.Location = New System.Drawing.Point(4, 232)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(65, 21)
        Me.Label95.TabIndex = 98
        Me.Label95.Text = "पुर्व"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalArea
        '
        Me.txtTotalArea.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtTotalArea.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalArea.Location = New System.Drawing.Point(71, 290)
        Me.txtTotalArea.Name = "txtTotalArea"
        Me.txtTotalArea.Size = New System.Drawing.Size(150, 29)
        Me.txtTotalArea.TabIndex = 7
        Me.txtTotalArea.Text = "0"
        Me.txtTotalArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"चौरस फुट", "चौरस मीटर"})
        Me.ComboBox1.Location = New System.Drawing.Point(71, 321)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(149, 29)
        Me.ComboBox1.TabIndex = 50
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(7, 214)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(278, 17)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "लांबी X रुंदी"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BackgroundImage = My.Resources.Resources.bg6
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel104)
        Me.Panel3.Controls.Add(Me.Panel103)
        Me.Panel3.Controls.Add(Me.Panel102)
        Me.Panel3.Controls.Add(Me.Panel101)
        Me.Panel3.Controls.Add(Me.Panel100)
        Me.Panel3.Controls.Add(Me.pnlSideInfo)
        Me.Panel3.Controls.Add(Me.Panel99)
        Me.Panel3.Controls.Add(Me.Panel95)
        Me.Panel3.Controls.Add(Me.Panel46)
        Me.Panel3.Controls.Add(Me.txtAdharNumber)
        Me.Panel3.Controls.Add(Me.Label117)
        Me.Panel3.Controls.Add(Me.cmbMalakID)
        Me.Panel3.Controls.Add(Me.cmbDharakNo)
        Me.Panel3.Controls.Add(Me.txtNAme)
        Me.Panel3.Controls.Add(Me.txtMalakID)
        Me.Panel3.Controls.Add(Me.Label136)
        Me.Panel3.Controls.Add(Me.Label135)
        Me.Panel3.Controls.Add(Me.txtMobileNumber)
        Me.Panel3.Controls.Add(Me.lblKhaliJaminDar)
        Me.Panel3.Controls.Add(Me.txtWifeName)
        Me.Panel3.Controls.Add(Me.txtCTsurveyNo)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.txtBhogwatdar)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.txtRoadName)
        Me.Panel3.Controls.Add(Me.txtName2)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 31)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(830, 159)
        Me.Panel3.TabIndex = 3
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
