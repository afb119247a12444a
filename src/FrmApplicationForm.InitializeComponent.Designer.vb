Partial Class FrmApplicationForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.btnPrintRange = New System.Windows.Forms.Button()
        Me.BTNUPDATE = New System.Windows.Forms.Button()
        Me.BTNEXIT = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnBuildTable = New System.Windows.Forms.Button()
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
        Me.lblSpecialWaterTaxGross = New System.Windows.Forms.Label()
        Me.lblNormalWaterTaxGross = New System.Windows.Forms.Label()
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
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtPlotTotalCountSide4 = New System.Windows.Forms.TextBox()
        Me.txtPlotTotalCountSide3 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtPlotTotalCountSide2 = New System.Windows.Forms.TextBox()
        Me.txtPlotTotalCountSide1 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.txtPlotSide4 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtPlotSide3 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtPlotSide2 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.txtPlotSide1 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lstConstructionTypeSide2 = New System.Windows.Forms.ListBox()
        Me.lstConstructionTypeSide1 = New System.Windows.Forms.ListBox()
        Me.lstConstructionType1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbGharkul = New System.Windows.Forms.CheckBox()
        Me.cbGotha = New System.Windows.Forms.CheckBox()
        Me.cbNoTax = New System.Windows.Forms.CheckBox()
        Me.cbVyavsay = New System.Windows.Forms.CheckBox()
        Me.cmbLatrin = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbWaterConnection = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtSecondFloorSide2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSecondFloorSide1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtFirstFloorSide2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbConstructionType = New System.Windows.Forms.ComboBox()
        Me.cbUdyog = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtFirstFloorSide1 = New System.Windows.Forms.TextBox()
        Me.txtConstructionTypeSide2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtConstructionTypeSide1 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtBhogwatdar = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtWifeName = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtPropNo = New System.Windows.Forms.TextBox()
        Me.txtSrNo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtSun2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtSun1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnSearchWindow = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbGram = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTaluka = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbDistrict = New System.Windows.Forms.ComboBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.cmbsr = New System.Windows.Forms.ListBox()
        Me.cmbDistrict1 = New System.Windows.Forms.ComboBox()
        Me.cmbTaluka1 = New System.Windows.Forms.ComboBox()
        Me.cmbGram1 = New System.Windows.Forms.ComboBox()
        Me.cmbVillage1 = New System.Windows.Forms.ComboBox()
        Me.lblTotalRecords = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmbList = New System.Windows.Forms.ListBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel21)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(1, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(797, 672)
        Me.Panel1.TabIndex = 0
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label34)
        Me.Panel21.Controls.Add(Me.txtTo)
        Me.Panel21.Controls.Add(Me.Label33)
        Me.Panel21.Controls.Add(Me.txtFrom)
        Me.Panel21.Controls.Add(Me.btnPrintRange)
        Me.Panel21.Controls.Add(Me.BTNUPDATE)
        Me.Panel21.Controls.Add(Me.BTNEXIT)
        Me.Panel21.Controls.Add(Me.Button4)
        Me.Panel21.Controls.Add(Me.btnPrint)
        Me.Panel21.Controls.Add(Me.btnSave)
        Me.Panel21.Controls.Add(Me.Button1)
        Me.Panel21.Location = New System.Drawing.Point(3, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(789, 32)
        Me.Panel21.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(596, 7)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 16)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "To :"
        '
        'txtTo
        '
        Me.txtTo.Location = New System.Drawing.Point(629, 5)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(39, 20)
        Me.txtTo.TabIndex = 96
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(506, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 16)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "From :"
        '
        'txtFrom
        '
        Me.txtFrom.Location = New System.Drawing.Point(554, 5)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(39, 20)
        Me.txtFrom.TabIndex = 94
        '
        'btnPrintRange
        '
        Me.btnPrintRange.BackColor = System.Drawing.Color.Gold
        Me.btnPrintRange.Location = New System.Drawing.Point(680, 5)
        Me.btnPrintRange.Name = "btnPrintRange"
        Me.btnPrintRange.Size = New System.Drawing.Size(75, 23)
        Me.btnPrintRange.TabIndex = 93
        Me.btnPrintRange.Text = "Print Range"
        Me.btnPrintRange.UseVisualStyleBackColor = False
        '
        'BTNUPDATE
        '
        Me.BTNUPDATE.Location = New System.Drawing.Point(181, 3)
        Me.BTNUPDATE.Name = "BTNUPDATE"
        Me.BTNUPDATE.Size = New System.Drawing.Size(75, 23)
        Me.BTNUPDATE.TabIndex = 5
        Me.BTNUPDATE.Text = "&UPDATE"
        Me.BTNUPDATE.UseVisualStyleBackColor = True
        '
        'BTNEXIT
        '
        Me.BTNEXIT.Location = New System.Drawing.Point(422, 3)
        Me.BTNEXIT.Name = "BTNEXIT"
        Me.BTNEXIT.Size = New System.Drawing.Size(75, 23)
        Me.BTNEXIT.TabIndex = 4
        Me.BTNEXIT.Text = "E&XIT"
        Me.BTNEXIT.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(341, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "&DELETE"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(260, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "&PRINT"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(103, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "&SAVE"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(22, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "&NEW"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.btnBuildTable)
        Me.Panel4.Controls.Add(Me.Panel47)
        Me.Panel4.Controls.Add(Me.Panel11)
        Me.Panel4.Controls.Add(Me.Panel23)
        Me.Panel4.Controls.Add(Me.Label46)
        Me.Panel4.Controls.Add(Me.Label48)
        Me.Panel4.Controls.Add(Me.txtPlotTotalCountSide4)
        Me.Panel4.Controls.Add(Me.txtPlotTotalCountSide3)
        Me.Panel4.Controls.Add(Me.Label47)
        Me.Panel4.Controls.Add(Me.txtPlotTotalCountSide2)
        Me.Panel4.Controls.Add(Me.txtPlotTotalCountSide1)
        Me.Panel4.Controls.Add(Me.Label49)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.Panel19)
        Me.Panel4.Controls.Add(Me.txtPlotSide4)
        Me.Panel4.Controls.Add(Me.Label43)
        Me.Panel4.Controls.Add(Me.txtPlotSide3)
        Me.Panel4.Controls.Add(Me.Label44)
        Me.Panel4.Controls.Add(Me.txtPlotSide2)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.Panel18)
        Me.Panel4.Controls.Add(Me.txtPlotSide1)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Location = New System.Drawing.Point(2, 206)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(790, 450)
        Me.Panel4.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(368, 191)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'btnBuildTable
        '
        Me.btnBuildTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBuildTable.Location = New System.Drawing.Point(8, 153)
        Me.btnBuildTable.Name = "btnBuildTable"
        Me.btnBuildTable.Size = New System.Drawing.Size(101, 26)
        Me.btnBuildTable.TabIndex = 10
        Me.btnBuildTable.Text = "&Build Table"
        Me.btnBuildTable.UseVisualStyleBackColor = False
        Me.btnBuildTable.Visible = False
        '
        'Panel47
        '
        Me.Panel47.AutoScroll = True
        Me.Panel47.BackColor = System.Drawing.Color.White
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSQFTRate5)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSQFTRate4)
        Me.Panel47.Controls.Add(Me.lblBhumiTax5)
        Me.Panel47.Controls.Add(Me.lblHomeTax5)
        Me.Panel47.Controls.Add(Me.lblBhumiTax4)
        Me.Panel47.Controls.Add(Me.lblHomeTax4)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideB5)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideA5)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideB4)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideA4)
        Me.Panel47.Controls.Add(Me.lblOption)
        Me.Panel47.Controls.Add(Me.Panel13)
        Me.Panel47.Controls.Add(Me.lblSecondFloor)
        Me.Panel47.Controls.Add(Me.lblFirstFloor)
        Me.Panel47.Controls.Add(Me.Panel12)
        Me.Panel47.Controls.Add(Me.Label74)
        Me.Panel47.Controls.Add(Me.lblTotalTaxGross)
        Me.Panel47.Controls.Add(Me.lblSpecialWaterTaxGross)
        Me.Panel47.Controls.Add(Me.lblNormalWaterTaxGross)
        Me.Panel47.Controls.Add(Me.lblHealthTaxGross)
        Me.Panel47.Controls.Add(Me.lblElectricityTaxGross)
        Me.Panel47.Controls.Add(Me.lblGruhAndBhumiTaxGross)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaGross)
        Me.Panel47.Controls.Add(Me.lblTotalPlotAreaGross)
        Me.Panel47.Controls.Add(Me.Label156)
        Me.Panel47.Controls.Add(Me.Label157)
        Me.Panel47.Controls.Add(Me.Label158)
        Me.Panel47.Controls.Add(Me.lblTotalTax3)
        Me.Panel47.Controls.Add(Me.lblTotalTax2)
        Me.Panel47.Controls.Add(Me.lblTotalTax1)
        Me.Panel47.Controls.Add(Me.lblSpecialWaterTax3)
        Me.Panel47.Controls.Add(Me.lblSpecialWaterTax2)
        Me.Panel47.Controls.Add(Me.lblSpecialWaterTax1)
        Me.Panel47.Controls.Add(Me.lblNormalWaterTax3)
        Me.Panel47.Controls.Add(Me.lblNormalWaterTax2)
        Me.Panel47.Controls.Add(Me.lblNormalWaterTax1)
        Me.Panel47.Controls.Add(Me.lblHealthTax3)
        Me.Panel47.Controls.Add(Me.lblHealthTax2)
        Me.Panel47.Controls.Add(Me.lblHealthTax1)
        Me.Panel47.Controls.Add(Me.lblElectricTax3)
        Me.Panel47.Controls.Add(Me.lblElectricTax2)
        Me.Panel47.Controls.Add(Me.lblElectricTax1)
        Me.Panel47.Controls.Add(Me.lblBhumiTax3)
        Me.Panel47.Controls.Add(Me.lblBhumiTax2)
        Me.Panel47.Controls.Add(Me.lblBhumiTax1)
        Me.Panel47.Controls.Add(Me.lblHomeTax3)
        Me.Panel47.Controls.Add(Me.lblHomeTax2)
        Me.Panel47.Controls.Add(Me.lblHomeTax1)
        Me.Panel47.Controls.Add(Me.lblEmptyPlotSQFTRate3)
        Me.Panel47.Controls.Add(Me.lblEmptyPlotSQFTRate2)
        Me.Panel47.Controls.Add(Me.lblEmptyPlotSQFTRate1)
        Me.Panel47.Controls.Add(Me.lblEmptyPlotAreaSQFT3)
        Me.Panel47.Controls.Add(Me.lblEmptyPlotAreaSQFT2)
        Me.Panel47.Controls.Add(Me.lblEmptyPlotAreaSQFT1)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSQFTRate3)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSQFTRate2)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSQFTRate1)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideB3)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideA3)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideB2)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideA2)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideB1)
        Me.Panel47.Controls.Add(Me.lblConstructionAreaSideA1)
        Me.Panel47.Controls.Add(Me.lblTotalPlotAreaSideb3)
        Me.Panel47.Controls.Add(Me.lblTotalPlotAreaSideA3)
        Me.Panel47.Controls.Add(Me.lblTotalPlotAreaSideb2)
        Me.Panel47.Controls.Add(Me.lblTotalPlotAreaSideA2)
        Me.Panel47.Controls.Add(Me.lblTotalPlotAreaSideb1)
        Me.Panel47.Controls.Add(Me.lblTotalPlotAreaSideA1)
        Me.Panel47.Controls.Add(Me.Panel59)
        Me.Panel47.Controls.Add(Me.Label113)
        Me.Panel47.Controls.Add(Me.Panel78)
        Me.Panel47.Controls.Add(Me.Label114)
        Me.Panel47.Controls.Add(Me.Label112)
        Me.Panel47.Controls.Add(Me.Panel77)
        Me.Panel47.Controls.Add(Me.Label111)
        Me.Panel47.Controls.Add(Me.Panel76)
        Me.Panel47.Controls.Add(Me.Label110)
        Me.Panel47.Controls.Add(Me.Panel75)
        Me.Panel47.Controls.Add(Me.Panel70)
        Me.Panel47.Controls.Add(Me.Label108)
        Me.Panel47.Controls.Add(Me.Label107)
        Me.Panel47.Controls.Add(Me.Panel50)
        Me.Panel47.Controls.Add(Me.Label106)
        Me.Panel47.Controls.Add(Me.Panel74)
        Me.Panel47.Controls.Add(Me.Label71)
        Me.Panel47.Controls.Add(Me.Panel48)
        Me.Panel47.Controls.Add(Me.Label72)
        Me.Panel47.Controls.Add(Me.Panel49)
        Me.Panel47.Controls.Add(Me.Label73)
        Me.Panel47.Controls.Add(Me.lblConstructionType3)
        Me.Panel47.Controls.Add(Me.lblConstructionType2)
        Me.Panel47.Controls.Add(Me.lblConstructionType1)
        Me.Panel47.Controls.Add(Me.Panel51)
        Me.Panel47.Controls.Add(Me.Label77)
        Me.Panel47.Controls.Add(Me.Label78)
        Me.Panel47.Controls.Add(Me.Panel52)
        Me.Panel47.Controls.Add(Me.Label79)
        Me.Panel47.Controls.Add(Me.Label80)
        Me.Panel47.Controls.Add(Me.Panel53)
        Me.Panel47.Controls.Add(Me.Label81)
        Me.Panel47.Controls.Add(Me.Panel54)
        Me.Panel47.Controls.Add(Me.Label82)
        Me.Panel47.Controls.Add(Me.Label83)
        Me.Panel47.Controls.Add(Me.Panel55)
        Me.Panel47.Controls.Add(Me.Label84)
        Me.Panel47.Controls.Add(Me.Label85)
        Me.Panel47.Controls.Add(Me.Label86)
        Me.Panel47.Controls.Add(Me.Panel56)
        Me.Panel47.Controls.Add(Me.Panel57)
        Me.Panel47.Controls.Add(Me.Label87)
        Me.Panel47.Controls.Add(Me.Panel58)
        Me.Panel47.Controls.Add(Me.Label88)
        Me.Panel47.Controls.Add(Me.lblPlotSide4)
        Me.Panel47.Controls.Add(Me.Label90)
        Me.Panel47.Controls.Add(Me.lblPlotSide3)
        Me.Panel47.Controls.Add(Me.Label92)
        Me.Panel47.Controls.Add(Me.lblPlotSide2)
        Me.Panel47.Controls.Add(Me.Label94)
        Me.Panel47.Controls.Add(Me.lblPlotSide1)
        Me.Panel47.Controls.Add(Me.Label96)
        Me.Panel47.Controls.Add(Me.Panel60)
        Me.Panel47.Controls.Add(Me.Panel61)
        Me.Panel47.Controls.Add(Me.Panel62)
        Me.Panel47.Controls.Add(Me.Label97)
        Me.Panel47.Controls.Add(Me.Label98)
        Me.Panel47.Controls.Add(Me.Panel63)
        Me.Panel47.Controls.Add(Me.Panel64)
        Me.Panel47.Controls.Add(Me.Label99)
        Me.Panel47.Controls.Add(Me.Label100)
        Me.Panel47.Controls.Add(Me.Panel65)
        Me.Panel47.Controls.Add(Me.Panel66)
        Me.Panel47.Controls.Add(Me.Label101)
        Me.Panel47.Controls.Add(Me.Label102)
        Me.Panel47.Controls.Add(Me.Panel67)
        Me.Panel47.Controls.Add(Me.Panel68)
        Me.Panel47.Controls.Add(Me.Panel69)
        Me.Panel47.Controls.Add(Me.Label103)
        Me.Panel47.Controls.Add(Me.Label104)
        Me.Panel47.Controls.Add(Me.Panel71)
        Me.Panel47.Controls.Add(Me.Label105)
        Me.Panel47.Controls.Add(Me.Panel73)
        Me.Panel47.Location = New System.Drawing.Point(0, 241)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(788, 208)
        Me.Panel47.TabIndex = 43
        '
        'lblConstructionAreaSQFTRate5
        '
        Me.lblConstructionAreaSQFTRate5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate5.Location = New System.Drawing.Point(366, 147)
        Me.lblConstructionAreaSQFTRate5.Name = "lblConstructionAreaSQFTRate5"
        Me.lblConstructionAreaSQFTRate5.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate5.TabIndex = 163
        Me.lblConstructionAreaSQFTRate5.Text = "0.00"
        Me.lblConstructionAreaSQFTRate5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConstructionAreaSQFTRate4
        '
        Me.lblConstructionAreaSQFTRate4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate4.Location = New System.Drawing.Point(366, 130)
        Me.lblConstructionAreaSQFTRate4.Name = "lblConstructionAreaSQFTRate4"
        Me.lblConstructionAreaSQFTRate4.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate4.TabIndex = 161
        Me.lblConstructionAreaSQFTRate4.Text = "0.00"
        Me.lblConstructionAreaSQFTRate4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBhumiTax5
        '
        Me.lblBhumiTax5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax5.Location = New System.Drawing.Point(592, 146)
        Me.lblBhumiTax5.Name = "lblBhumiTax5"
        Me.lblBhumiTax5.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax5.TabIndex = 160
        Me.lblBhumiTax5.Text = "0.00"
        '
        'lblHomeTax5
        '
        Me.lblHomeTax5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax5.Location = New System.Drawing.Point(554, 147)
        Me.lblHomeTax5.Name = "lblHomeTax5"
        Me.lblHomeTax5.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax5.TabIndex = 159
        Me.lblHomeTax5.Text = "0.00"
        '
        'lblBhumiTax4
        '
        Me.lblBhumiTax4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax4.Location = New System.Drawing.Point(591, 129)
        Me.lblBhumiTax4.Name = "lblBhumiTax4"
        Me.lblBhumiTax4.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax4.TabIndex = 158
        Me.lblBhumiTax4.Text = "0.00"
        '
        'lblHomeTax4
        '
        Me.lblHomeTax4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax4.Location = New System.Drawing.Point(552, 130)
        Me.lblHomeTax4.Name = "lblHomeTax4"
        Me.lblHomeTax4.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax4.TabIndex = 157
        Me.lblHomeTax4.Text = "0.00"
        '
        'lblConstructionAreaSideB5
        '
        Me.lblConstructionAreaSideB5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB5.Location = New System.Drawing.Point(331, 146)
        Me.lblConstructionAreaSideB5.Name = "lblConstructionAreaSideB5"
        Me.lblConstructionAreaSideB5.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideB5.TabIndex = 156
        Me.lblConstructionAreaSideB5.Text = "00"
        '
        'lblConstructionAreaSideA5
        '
        Me.lblConstructionAreaSideA5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA5.Location = New System.Drawing.Point(295, 145)
        Me.lblConstructionAreaSideA5.Name = "lblConstructionAreaSideA5"
        Me.lblConstructionAreaSideA5.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA5.TabIndex = 155
        Me.lblConstructionAreaSideA5.Text = "00"
        '
        'lblConstructionAreaSideB4
        '
        Me.lblConstructionAreaSideB4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB4.Location = New System.Drawing.Point(331, 131)
        Me.lblConstructionAreaSideB4.Name = "lblConstructionAreaSideB4"
        Me.lblConstructionAreaSideB4.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideB4.TabIndex = 154
        Me.lblConstructionAreaSideB4.Text = "00"
        '
        'lblConstructionAreaSideA4
        '
        Me.lblConstructionAreaSideA4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA4.Location = New System.Drawing.Point(295, 130)
        Me.lblConstructionAreaSideA4.Name = "lblConstructionAreaSideA4"
        Me.lblConstructionAreaSideA4.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA4.TabIndex = 153
        Me.lblConstructionAreaSideA4.Text = "00"
        '
        'lblOption
        '
        Me.lblOption.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOption.Location = New System.Drawing.Point(88, 165)
        Me.lblOption.Name = "lblOption"
        Me.lblOption.Size = New System.Drawing.Size(129, 13)
        Me.lblOption.TabIndex = 152
        Me.lblOption.Text = "--"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.DimGray
        Me.Panel13.Location = New System.Drawing.Point(-151, 183)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1091, 1)
        Me.Panel13.TabIndex = 151
        '
        'lblSecondFloor
        '
        Me.lblSecondFloor.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondFloor.Location = New System.Drawing.Point(88, 145)
        Me.lblSecondFloor.Name = "lblSecondFloor"
        Me.lblSecondFloor.Size = New System.Drawing.Size(129, 13)
        Me.lblSecondFloor.TabIndex = 150
        Me.lblSecondFloor.Text = "--"
        '
        'lblFirstFloor
        '
        Me.lblFirstFloor.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstFloor.Location = New System.Drawing.Point(88, 129)
        Me.lblFirstFloor.Name = "lblFirstFloor"
        Me.lblFirstFloor.Size = New System.Drawing.Size(129, 13)
        Me.lblFirstFloor.TabIndex = 149
        Me.lblFirstFloor.Text = "--"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DimGray
        Me.Panel12.Location = New System.Drawing.Point(-103, 161)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1091, 1)
        Me.Panel12.TabIndex = 148
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(888, 165)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(39, 16)
        Me.Label74.TabIndex = 147
        Me.Label74.Text = "00"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalTaxGross
        '
        Me.lblTotalTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTaxGross.Location = New System.Drawing.Point(841, 165)
        Me.lblTotalTaxGross.Name = "lblTotalTaxGross"
        Me.lblTotalTaxGross.Size = New System.Drawing.Size(43, 14)
        Me.lblTotalTaxGross.TabIndex = 146
        Me.lblTotalTaxGross.Text = "00"
        Me.lblTotalTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpecialWaterTaxGross
        '
        Me.lblSpecialWaterTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecialWaterTaxGross.Location = New System.Drawing.Point(786, 167)
        Me.lblSpecialWaterTaxGross.Name = "lblSpecialWaterTaxGross"
        Me.lblSpecialWaterTaxGross.Size = New System.Drawing.Size(48, 16)
        Me.lblSpecialWaterTaxGross.TabIndex = 145
        Me.lblSpecialWaterTaxGross.Text = "00"
        Me.lblSpecialWaterTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNormalWaterTaxGross
        '
        Me.lblNormalWaterTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalWaterTaxGross.Location = New System.Drawing.Point(728, 166)
        Me.lblNormalWaterTaxGross.Name = "lblNormalWaterTaxGross"
        Me.lblNormalWaterTaxGross.Size = New System.Drawing.Size(48, 16)
        Me.lblNormalWaterTaxGross.TabIndex = 144
        Me.lblNormalWaterTaxGross.Text = "00"
        Me.lblNormalWaterTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHealthTaxGross
        '
        Me.lblHealthTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthTaxGross.Location = New System.Drawing.Point(672, 165)
        Me.lblHealthTaxGross.Name = "lblHealthTaxGross"
        Me.lblHealthTaxGross.Size = New System.Drawing.Size(48, 16)
        Me.lblHealthTaxGross.TabIndex = 143
        Me.lblHealthTaxGross.Text = "00"
        Me.lblHealthTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblElectricityTaxGross
        '
        Me.lblElectricityTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricityTaxGross.Location = New System.Drawing.Point(631, 166)
        Me.lblElectricityTaxGross.Name = "lblElectricityTaxGross"
        Me.lblElectricityTaxGross.Size = New System.Drawing.Size(35, 16)
        Me.lblElectricityTaxGross.TabIndex = 142
        Me.lblElectricityTaxGross.Text = "00"
        Me.lblElectricityTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGruhAndBhumiTaxGross
        '
        Me.lblGruhAndBhumiTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGruhAndBhumiTaxGross.Location = New System.Drawing.Point(550, 166)
        Me.lblGruhAndBhumiTaxGross.Name = "lblGruhAndBhumiTaxGross"
        Me.lblGruhAndBhumiTaxGross.Size = New System.Drawing.Size(72, 16)
        Me.lblGruhAndBhumiTaxGross.TabIndex = 141
        Me.lblGruhAndBhumiTaxGross.Text = "00"
        Me.lblGruhAndBhumiTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConstructionAreaGross
        '
        Me.lblConstructionAreaGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaGross.Location = New System.Drawing.Point(298, 165)
        Me.lblConstructionAreaGross.Name = "lblConstructionAreaGross"
        Me.lblConstructionAreaGross.Size = New System.Drawing.Size(62, 16)
        Me.lblConstructionAreaGross.TabIndex = 140
        Me.lblConstructionAreaGross.Text = "00"
        Me.lblConstructionAreaGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalPlotAreaGross
        '
        Me.lblTotalPlotAreaGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaGross.Location = New System.Drawing.Point(224, 165)
        Me.lblTotalPlotAreaGross.Name = "lblTotalPlotAreaGross"
        Me.lblTotalPlotAreaGross.Size = New System.Drawing.Size(62, 16)
        Me.lblTotalPlotAreaGross.TabIndex = 139
        Me.lblTotalPlotAreaGross.Text = "00"
        Me.lblTotalPlotAreaGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(890, 113)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(31, 13)
        Me.Label156.TabIndex = 138
        Me.Label156.Text = "0.00"
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(890, 95)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(31, 13)
        Me.Label157.TabIndex = 137
        Me.Label157.Text = "0.00"
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(890, 75)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(31, 13)
        Me.Label158.TabIndex = 136
        Me.Label158.Text = "0.00"
        '
        'lblTotalTax3
        '
        Me.lblTotalTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTax3.Location = New System.Drawing.Point(842, 113)
        Me.lblTotalTax3.Name = "lblTotalTax3"
        Me.lblTotalTax3.Size = New System.Drawing.Size(42, 13)
        Me.lblTotalTax3.TabIndex = 135
        Me.lblTotalTax3.Text = "0.00"
        Me.lblTotalTax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalTax2
        '
        Me.lblTotalTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTax2.Location = New System.Drawing.Point(842, 95)
        Me.lblTotalTax2.Name = "lblTotalTax2"
        Me.lblTotalTax2.Size = New System.Drawing.Size(42, 13)
        Me.lblTotalTax2.TabIndex = 134
        Me.lblTotalTax2.Text = "0.00"
        Me.lblTotalTax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalTax1
        '
        Me.lblTotalTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTax1.Location = New System.Drawing.Point(842, 75)
        Me.lblTotalTax1.Name = "lblTotalTax1"
        Me.lblTotalTax1.Size = New System.Drawing.Size(42, 13)
        Me.lblTotalTax1.TabIndex = 133
        Me.lblTotalTax1.Text = "0.00"
        Me.lblTotalTax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSpecialWaterTax3
        '
        Me.lblSpecialWaterTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecialWaterTax3.Location = New System.Drawing.Point(787, 113)
        Me.lblSpecialWaterTax3.Name = "lblSpecialWaterTax3"
        Me.lblSpecialWaterTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblSpecialWaterTax3.TabIndex = 132
        Me.lblSpecialWaterTax3.Text = "0.00"
        '
        'lblSpecialWaterTax2
        '
        Me.lblSpecialWaterTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecialWaterTax2.Location = New System.Drawing.Point(787, 95)
        Me.lblSpecialWaterTax2.Name = "lblSpecialWaterTax2"
        Me.lblSpecialWaterTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblSpecialWaterTax2.TabIndex = 131
        Me.lblSpecialWaterTax2.Text = "0.00"
        '
        'lblSpecialWaterTax1
        '
        Me.lblSpecialWaterTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecialWaterTax1.Location = New System.Drawing.Point(787, 75)
        Me.lblSpecialWaterTax1.Name = "lblSpecialWaterTax1"
        Me.lblSpecialWaterTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblSpecialWaterTax1.TabIndex = 130
        Me.lblSpecialWaterTax1.Text = "0.00"
        '
        'lblNormalWaterTax3
        '
        Me.lblNormalWaterTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalWaterTax3.Location = New System.Drawing.Point(730, 112)
        Me.lblNormalWaterTax3.Name = "lblNormalWaterTax3"
        Me.lblNormalWaterTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblNormalWaterTax3.TabIndex = 129
        Me.lblNormalWaterTax3.Text = "0.00"
        '
        'lblNormalWaterTax2
        '
        Me.lblNormalWaterTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalWaterTax2.Location = New System.Drawing.Point(730, 94)
        Me.lblNormalWaterTax2.Name = "lblNormalWaterTax2"
        Me.lblNormalWaterTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblNormalWaterTax2.TabIndex = 128
        Me.lblNormalWaterTax2.Text = "0.00"
        '
        'lblNormalWaterTax1
        '
        Me.lblNormalWaterTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalWaterTax1.Location = New System.Drawing.Point(730, 74)
        Me.lblNormalWaterTax1.Name = "lblNormalWaterTax1"
        Me.lblNormalWaterTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblNormalWaterTax1.TabIndex = 127
        Me.lblNormalWaterTax1.Text = "0.00"
        '
        'lblHealthTax3
        '
        Me.lblHealthTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthTax3.Location = New System.Drawing.Point(678, 113)
        Me.lblHealthTax3.Name = "lblHealthTax3"
        Me.lblHealthTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblHealthTax3.TabIndex = 126
        Me.lblHealthTax3.Text = "0.00"
        '
        'lblHealthTax2
        '
        Me.lblHealthTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthTax2.Location = New System.Drawing.Point(678, 95)
        Me.lblHealthTax2.Name = "lblHealthTax2"
        Me.lblHealthTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblHealthTax2.TabIndex = 125
        Me.lblHealthTax2.Text = "0.00"
        '
        'lblHealthTax1
        '
        Me.lblHealthTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthTax1.Location = New System.Drawing.Point(678, 75)
        Me.lblHealthTax1.Name = "lblHealthTax1"
        Me.lblHealthTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblHealthTax1.TabIndex = 124
        Me.lblHealthTax1.Text = "0.00"
        '
        'lblElectricTax3
        '
        Me.lblElectricTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricTax3.Location = New System.Drawing.Point(632, 112)
        Me.lblElectricTax3.Name = "lblElectricTax3"
        Me.lblElectricTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblElectricTax3.TabIndex = 123
        Me.lblElectricTax3.Text = "0.00"
        '
        'lblElectricTax2
        '
        Me.lblElectricTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricTax2.Location = New System.Drawing.Point(632, 94)
        Me.lblElectricTax2.Name = "lblElectricTax2"
        Me.lblElectricTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblElectricTax2.TabIndex = 122
        Me.lblElectricTax2.Text = "0.00"
        '
        'lblElectricTax1
        '
        Me.lblElectricTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricTax1.Location = New System.Drawing.Point(632, 74)
        Me.lblElectricTax1.Name = "lblElectricTax1"
        Me.lblElectricTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblElectricTax1.TabIndex = 121
        Me.lblElectricTax1.Text = "0.00"
        '
        'lblBhumiTax3
        '
        Me.lblBhumiTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax3.Location = New System.Drawing.Point(591, 113)
        Me.lblBhumiTax3.Name = "lblBhumiTax3"
        Me.lblBhumiTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax3.TabIndex = 120
        Me.lblBhumiTax3.Text = "0.00"
        '
        'lblBhumiTax2
        '
        Me.lblBhumiTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax2.Location = New System.Drawing.Point(591, 95)
        Me.lblBhumiTax2.Name = "lblBhumiTax2"
        Me.lblBhumiTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax2.TabIndex = 119
        Me.lblBhumiTax2.Text = "0.00"
        '
        'lblBhumiTax1
        '
        Me.lblBhumiTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax1.Location = New System.Drawing.Point(591, 75)
        Me.lblBhumiTax1.Name = "lblBhumiTax1"
        Me.lblBhumiTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax1.TabIndex = 118
        Me.lblBhumiTax1.Text = "0.00"
        '
        'lblHomeTax3
        '
        Me.lblHomeTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax3.Location = New System.Drawing.Point(552, 114)
        Me.lblHomeTax3.Name = "lblHomeTax3"
        Me.lblHomeTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax3.TabIndex = 117
        Me.lblHomeTax3.Text = "0.00"
        '
        'lblHomeTax2
        '
        Me.lblHomeTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax2.Location = New System.Drawing.Point(552, 96)
        Me.lblHomeTax2.Name = "lblHomeTax2"
        Me.lblHomeTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax2.TabIndex = 116
        Me.lblHomeTax2.Text = "0.00"
        '
        'lblHomeTax1
        '
        Me.lblHomeTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax1.Location = New System.Drawing.Point(552, 76)
        Me.lblHomeTax1.Name = "lblHomeTax1"
        Me.lblHomeTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax1.TabIndex = 115
        Me.lblHomeTax1.Text = "0.00"
        '
        'lblEmptyPlotSQFTRate3
        '
        Me.lblEmptyPlotSQFTRate3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotSQFTRate3.Location = New System.Drawing.Point(488, 113)
        Me.lblEmptyPlotSQFTRate3.Name = "lblEmptyPlotSQFTRate3"
        Me.lblEmptyPlotSQFTRate3.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotSQFTRate3.TabIndex = 114
        Me.lblEmptyPlotSQFTRate3.Text = "0.00"
        Me.lblEmptyPlotSQFTRate3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotSQFTRate3.Visible = False
        '
        'lblEmptyPlotSQFTRate2
        '
        Me.lblEmptyPlotSQFTRate2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotSQFTRate2.Location = New System.Drawing.Point(488, 95)
        Me.lblEmptyPlotSQFTRate2.Name = "lblEmptyPlotSQFTRate2"
        Me.lblEmptyPlotSQFTRate2.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotSQFTRate2.TabIndex = 113
        Me.lblEmptyPlotSQFTRate2.Text = "0.00"
        Me.lblEmptyPlotSQFTRate2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotSQFTRate2.Visible = False
        '
        'lblEmptyPlotSQFTRate1
        '
        Me.lblEmptyPlotSQFTRate1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotSQFTRate1.Location = New System.Drawing.Point(488, 75)
        Me.lblEmptyPlotSQFTRate1.Name = "lblEmptyPlotSQFTRate1"
        Me.lblEmptyPlotSQFTRate1.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotSQFTRate1.TabIndex = 112
        Me.lblEmptyPlotSQFTRate1.Text = "0.00"
        Me.lblEmptyPlotSQFTRate1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEmptyPlotAreaSQFT3
        '
        Me.lblEmptyPlotAreaSQFT3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotAreaSQFT3.Location = New System.Drawing.Point(426, 113)
        Me.lblEmptyPlotAreaSQFT3.Name = "lblEmptyPlotAreaSQFT3"
        Me.lblEmptyPlotAreaSQFT3.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotAreaSQFT3.TabIndex = 111
        Me.lblEmptyPlotAreaSQFT3.Text = "0.00"
        Me.lblEmptyPlotAreaSQFT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotAreaSQFT3.Visible = False
        '
        'lblEmptyPlotAreaSQFT2
        '
        Me.lblEmptyPlotAreaSQFT2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotAreaSQFT2.Location = New System.Drawing.Point(426, 95)
        Me.lblEmptyPlotAreaSQFT2.Name = "lblEmptyPlotAreaSQFT2"
        Me.lblEmptyPlotAreaSQFT2.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotAreaSQFT2.TabIndex = 110
        Me.lblEmptyPlotAreaSQFT2.Text = "0.00"
        Me.lblEmptyPlotAreaSQFT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotAreaSQFT2.Visible = False
        '
        'lblEmptyPlotAreaSQFT1
        '
        Me.lblEmptyPlotAreaSQFT1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotAreaSQFT1.Location = New System.Drawing.Point(426, 75)
        Me.lblEmptyPlotAreaSQFT1.Name = "lblEmptyPlotAreaSQFT1"
        Me.lblEmptyPlotAreaSQFT1.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotAreaSQFT1.TabIndex = 109
        Me.lblEmptyPlotAreaSQFT1.Text = "0.00"
        Me.lblEmptyPlotAreaSQFT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConstructionAreaSQFTRate3
        '
        Me.lblConstructionAreaSQFTRate3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate3.Location = New System.Drawing.Point(366, 113)
        Me.lblConstructionAreaSQFTRate3.Name = "lblConstructionAreaSQFTRate3"
        Me.lblConstructionAreaSQFTRate3.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate3.TabIndex = 108
        Me.lblConstructionAreaSQFTRate3.Text = "0.00"
        Me.lblConstructionAreaSQFTRate3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConstructionAreaSQFTRate2
        '
        Me.lblConstructionAreaSQFTRate2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate2.Location = New System.Drawing.Point(366, 94)
        Me.lblConstructionAreaSQFTRate2.Name = "lblConstructionAreaSQFTRate2"
        Me.lblConstructionAreaSQFTRate2.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate2.TabIndex = 107
        Me.lblConstructionAreaSQFTRate2.Text = "0.00"
        Me.lblConstructionAreaSQFTRate2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConstructionAreaSQFTRate1
        '
        Me.lblConstructionAreaSQFTRate1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate1.Location = New System.Drawing.Point(366, 75)
        Me.lblConstructionAreaSQFTRate1.Name = "lblConstructionAreaSQFTRate1"
        Me.lblConstructionAreaSQFTRate1.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate1.TabIndex = 106
        Me.lblConstructionAreaSQFTRate1.Text = "0.00"
        Me.lblConstructionAreaSQFTRate1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConstructionAreaSideB3
        '
        Me.lblConstructionAreaSideB3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB3.Location = New System.Drawing.Point(331, 114)
        Me.lblConstructionAreaSideB3.Name = "lblConstructionAreaSideB3"
        Me.lblConstructionAreaSideB3.Size = New System.Drawing.Size(31, 13)
        Me.lblConstructionAreaSideB3.TabIndex = 105
        Me.lblConstructionAreaSideB3.Text = "00"
        '
        'lblConstructionAreaSideA3
        '
        Me.lblConstructionAreaSideA3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA3.Location = New System.Drawing.Point(294, 113)
        Me.lblConstructionAreaSideA3.Name = "lblConstructionAreaSideA3"
        Me.lblConstructionAreaSideA3.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA3.TabIndex = 104
        Me.lblConstructionAreaSideA3.Text = "00"
        '
        'lblConstructionAreaSideB2
        '
        Me.lblConstructionAreaSideB2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB2.Location = New System.Drawing.Point(331, 95)
        Me.lblConstructionAreaSideB2.Name = "lblConstructionAreaSideB2"
        Me.lblConstructionAreaSideB2.Size = New System.Drawing.Size(31, 13)
        Me.lblConstructionAreaSideB2.TabIndex = 103
        Me.lblConstructionAreaSideB2.Text = "00"
        '
        'lblConstructionAreaSideA2
        '
        Me.lblConstructionAreaSideA2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA2.Location = New System.Drawing.Point(294, 94)
        Me.lblConstructionAreaSideA2.Name = "lblConstructionAreaSideA2"
        Me.lblConstructionAreaSideA2.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA2.TabIndex = 102
        Me.lblConstructionAreaSideA2.Text = "00"
        '
        'lblConstructionAreaSideB1
        '
        Me.lblConstructionAreaSideB1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB1.Location = New System.Drawing.Point(331, 76)
        Me.lblConstructionAreaSideB1.Name = "lblConstructionAreaSideB1"
        Me.lblConstructionAreaSideB1.Size = New System.Drawing.Size(31, 13)
        Me.lblConstructionAreaSideB1.TabIndex = 101
        Me.lblConstructionAreaSideB1.Text = "00"
        '
        'lblConstructionAreaSideA1
        '
        Me.lblConstructionAreaSideA1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA1.Location = New System.Drawing.Point(294, 75)
        Me.lblConstructionAreaSideA1.Name = "lblConstructionAreaSideA1"
        Me.lblConstructionAreaSideA1.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA1.TabIndex = 100
        Me.lblConstructionAreaSideA1.Text = "00"
        '
        'lblTotalPlotAreaSideb3
        '
        Me.lblTotalPlotAreaSideb3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideb3.Location = New System.Drawing.Point(257, 114)
        Me.lblTotalPlotAreaSideb3.Name = "lblTotalPlotAreaSideb3"
        Me.lblTotalPlotAreaSideb3.Size = New System.Drawing.Size(31, 13)
        Me.lblTotalPlotAreaSideb3.TabIndex = 99
        Me.lblTotalPlotAreaSideb3.Text = "00"
        '
        'lblTotalPlotAreaSideA3
        '
        Me.lblTotalPlotAreaSideA3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideA3.Location = New System.Drawing.Point(220, 113)
        Me.lblTotalPlotAreaSideA3.Name = "lblTotalPlotAreaSideA3"
        Me.lblTotalPlotAreaSideA3.Size = New System.Drawing.Size(30, 13)
        Me.lblTotalPlotAreaSideA3.TabIndex = 98
        Me.lblTotalPlotAreaSideA3.Text = "00"
        '
        'lblTotalPlotAreaSideb2
        '
        Me.lblTotalPlotAreaSideb2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideb2.Location = New System.Drawing.Point(257, 95)
        Me.lblTotalPlotAreaSideb2.Name = "lblTotalPlotAreaSideb2"
        Me.lblTotalPlotAreaSideb2.Size = New System.Drawing.Size(31, 13)
        Me.lblTotalPlotAreaSideb2.TabIndex = 97
        Me.lblTotalPlotAreaSideb2.Text = "00"
        '
        'lblTotalPlotAreaSideA2
        '
        Me.lblTotalPlotAreaSideA2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideA2.Location = New System.Drawing.Point(220, 94)
        Me.lblTotalPlotAreaSideA2.Name = "lblTotalPlotAreaSideA2"
        Me.lblTotalPlotAreaSideA2.Size = New System.Drawing.Size(30, 13)
        Me.lblTotalPlotAreaSideA2.TabIndex = 96
        Me.lblTotalPlotAreaSideA2.Text = "00"
        '
        'lblTotalPlotAreaSideb1
        '
        Me.lblTotalPlotAreaSideb1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideb1.Location = New System.Drawing.Point(257, 76)
        Me.lblTotalPlotAreaSideb1.Name = "lblTotalPlotAreaSideb1"
        Me.lblTotalPlotAreaSideb1.Size = New System.Drawing.Size(31, 13)
        Me.lblTotalPlotAreaSideb1.TabIndex = 95
        Me.lblTotalPlotAreaSideb1.Text = "00"
        '
        'lblTotalPlotAreaSideA1
        '
        Me.lblTotalPlotAreaSideA1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaSideA1.Location = New System.Drawing.Point(220, 75)
        Me.lblTotalPlotAreaSideA1.Name = "lblTotalPlotAreaSideA1"
        Me.lblTotalPlotAreaSideA1.Size = New System.Drawing.Size(30, 13)
        Me.lblTotalPlotAreaSideA1.TabIndex = 94
        Me.lblTotalPlotAreaSideA1.Text = "00"
        '
        'Panel59
        '
        Me.Panel59.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel59.BackColor = System.Drawing.Color.DimGray
        Me.Panel59.Location = New System.Drawing.Point(18, 74)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(1, 71)
        Me.Panel59.TabIndex = 41
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(894, 56)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(40, 16)
        Me.Label113.TabIndex = 92
        Me.Label113.Text = "#-iS-"
        '
        'Panel78
        '
        Me.Panel78.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel78.BackColor = System.Drawing.Color.DimGray
        Me.Panel78.Location = New System.Drawing.Point(930, -9)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(1, 191)
        Me.Panel78.TabIndex = 91
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(887, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(40, 52)
        Me.Label114.TabIndex = 90
        Me.Label114.Text = "vihy QsjQkj uarjps dj"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(848, 58)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(40, 16)
        Me.Label112.TabIndex = 89
        Me.Label112.Text = "#-iS-"
        '
        'Panel77
        '
        Me.Panel77.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel77.BackColor = System.Drawing.Color.DimGray
        Me.Panel77.Location = New System.Drawing.Point(884, -7)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(1, 189)
        Me.Panel77.TabIndex = 88
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(841, 5)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(40, 48)
        Me.Label111.TabIndex = 87
        Me.Label111.Text = ",dq.k dj jDde"
        '
        'Panel76
        '
        Me.Panel76.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel76.BackColor = System.Drawing.Color.DimGray
        Me.Panel76.Location = New System.Drawing.Point(838, 0)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(1, 182)
        Me.Panel76.TabIndex = 86
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(783, 59)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(71, 16)
        Me.Label110.TabIndex = 85
        Me.Label110.Text = "fo-ik.khdj"
        '
        'Panel75
        '
        Me.Panel75.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel75.BackColor = System.Drawing.Color.DimGray
        Me.Panel75.Location = New System.Drawing.Point(780, 54)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(1, 128)
        Me.Panel75.TabIndex = 84
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.DimGray
        Me.Panel70.Location = New System.Drawing.Point(-1, 55)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(988, 1)
        Me.Panel70.TabIndex = 32
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(725, 58)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(53, 13)
        Me.Label108.TabIndex = 82
        Me.Label108.Text = "lk-ik.khdj"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(670, 58)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(49, 13)
        Me.Label107.TabIndex = 80
        Me.Label107.Text = "vkjksX;dj"
        '
        'Panel50
        '
        Me.Panel50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel50.BackColor = System.Drawing.Color.DimGray
        Me.Panel50.Location = New System.Drawing.Point(723, 55)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(1, 127)
        Me.Panel50.TabIndex = 79
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(629, 59)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(37, 13)
        Me.Label106.TabIndex = 78
        Me.Label106.Text = "fotdj"
        '
        'Panel74
        '
        Me.Panel74.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel74.BackColor = System.Drawing.Color.DimGray
        Me.Panel74.Location = New System.Drawing.Point(668, 55)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(1, 127)
        Me.Panel74.TabIndex = 77
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(588, 59)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(36, 13)
        Me.Label71.TabIndex = 76
        Me.Label71.Text = "Hkqehdj"
        '
        'Panel48
        '
        Me.Panel48.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel48.BackColor = System.Drawing.Color.DimGray
        Me.Panel48.Location = New System.Drawing.Point(627, 54)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(1, 128)
        Me.Panel48.TabIndex = 75
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(549, 57)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(33, 13)
        Me.Label72.TabIndex = 74
        Me.Label72.Text = "x`gdj"
        '
        'Panel49
        '
        Me.Panel49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel49.BackColor = System.Drawing.Color.DimGray
        Me.Panel49.Location = New System.Drawing.Point(586, 55)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(1, 107)
        Me.Panel49.TabIndex = 73
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(549, 27)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(141, 13)
        Me.Label73.TabIndex = 71
        Me.Label73.Text = "vkdkj.kh dsysY;k djkph jDde"
        '
        'lblConstructionType3
        '
        Me.lblConstructionType3.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionType3.Location = New System.Drawing.Point(88, 114)
        Me.lblConstructionType3.Name = "lblConstructionType3"
        Me.lblConstructionType3.Size = New System.Drawing.Size(129, 13)
        Me.lblConstructionType3.TabIndex = 70
        Me.lblConstructionType3.Text = "--"
        '
        'lblConstructionType2
        '
        Me.lblConstructionType2.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionType2.Location = New System.Drawing.Point(86, 95)
        Me.lblConstructionType2.Name = "lblConstructionType2"
        Me.lblConstructionType2.Size = New System.Drawing.Size(129, 13)
        Me.lblConstructionType2.TabIndex = 69
        Me.lblConstructionType2.Text = "--"
        '
        'lblConstructionType1
        '
        Me.lblConstructionType1.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionType1.Location = New System.Drawing.Point(86, 77)
        Me.lblConstructionType1.Name = "lblConstructionType1"
        Me.lblConstructionType1.Size = New System.Drawing.Size(129, 13)
        Me.lblConstructionType1.TabIndex = 68
        Me.lblConstructionType1.Text = "--"
        '
        'Panel51
        '
        Me.Panel51.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel51.BackColor = System.Drawing.Color.DimGray
        Me.Panel51.Location = New System.Drawing.Point(545, 0)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(1, 181)
        Me.Panel51.TabIndex = 67
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(497, 57)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(26, 13)
        Me.Label77.TabIndex = 66
        Me.Label77.Text = "#-iS-"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(486, 3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(59, 55)
        Me.Label78.TabIndex = 65
        Me.Label78.Text = "[kkyh tkxsps {k- pkS- QqV ykoysys nj "
        '
        'Panel52
        '
        Me.Panel52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel52.BackColor = System.Drawing.Color.DimGray
        Me.Panel52.Location = New System.Drawing.Point(484, 0)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(1, 181)
        Me.Panel52.TabIndex = 64
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(423, 6)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(65, 47)
        Me.Label79.TabIndex = 63
        Me.Label79.Text = "[kkyh tkxsps {ks=QG pkS- QqVkr"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(376, 58)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(26, 13)
        Me.Label80.TabIndex = 62
        Me.Label80.Text = "#-iS-"
        '
        'Panel53
        '
        Me.Panel53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel53.BackColor = System.Drawing.Color.DimGray
        Me.Panel53.Location = New System.Drawing.Point(422, 0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(1, 181)
        Me.Panel53.TabIndex = 61
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(365, 3)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(59, 52)
        Me.Label81.TabIndex = 60
        Me.Label81.Text = "cka/kdkekps {ks=QG pkS- QqV ykoysys nj"
        '
        'Panel54
        '
        Me.Panel54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel54.BackColor = System.Drawing.Color.DimGray
        Me.Panel54.Location = New System.Drawing.Point(363, 0)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(1, 181)
        Me.Panel54.TabIndex = 59
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(331, 57)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(31, 13)
        Me.Label82.TabIndex = 58
        Me.Label82.Text = "m- n-"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(294, 57)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 13)
        Me.Label83.TabIndex = 57
        Me.Label83.Text = "iq- i-"
        '
        'Panel55
        '
        Me.Panel55.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel55.BackColor = System.Drawing.Color.DimGray
        Me.Panel55.Location = New System.Drawing.Point(326, 55)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(1, 112)
        Me.Panel55.TabIndex = 56
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(298, 7)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(68, 45)
        Me.Label84.TabIndex = 55
        Me.Label84.Text = "cka/kdkekps {ks=QG pkS- QqVkr"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(258, 57)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(31, 13)
        Me.Label85.TabIndex = 54
        Me.Label85.Text = "m- n-"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(221, 57)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(30, 13)
        Me.Label86.TabIndex = 53
        Me.Label86.Text = "iq- i-"
        '
        'Panel56
        '
        Me.Panel56.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel56.BackColor = System.Drawing.Color.DimGray
        Me.Panel56.Location = New System.Drawing.Point(292, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(1, 182)
        Me.Panel56.TabIndex = 52
        '
        'Panel57
        '
        Me.Panel57.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel57.BackColor = System.Drawing.Color.DimGray
        Me.Panel57.Location = New System.Drawing.Point(253, 55)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(1, 104)
        Me.Panel57.TabIndex = 51
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(225, 7)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(68, 45)
        Me.Label87.TabIndex = 50
        Me.Label87.Text = ",dq.k tkxsps {ks=QG pkS- QqVkr"
        '
        'Panel58
        '
        Me.Panel58.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel58.BackColor = System.Drawing.Color.DimGray
        Me.Panel58.Location = New System.Drawing.Point(217, 2)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(1, 179)
        Me.Panel58.TabIndex = 47
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(92, 7)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(72, 13)
        Me.Label88.TabIndex = 46
        Me.Label88.Text = "ekyeRrsps o.kZu"
        '
        'lblPlotSide4
        '
        Me.lblPlotSide4.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlotSide4.Location = New System.Drawing.Point(21, 131)
        Me.lblPlotSide4.Name = "lblPlotSide4"
        Me.lblPlotSide4.Size = New System.Drawing.Size(61, 13)
        Me.lblPlotSide4.TabIndex = 45
        Me.lblPlotSide4.Text = "---"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(21, 131)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(61, 13)
        Me.Label90.TabIndex = 45
        Me.Label90.Text = "---"
        '
        'lblPlotSide3
        '
        Me.lblPlotSide3.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlotSide3.Location = New System.Drawing.Point(21, 114)
        Me.lblPlotSide3.Name = "lblPlotSide3"
        Me.lblPlotSide3.Size = New System.Drawing.Size(61, 13)
        Me.lblPlotSide3.TabIndex = 44
        Me.lblPlotSide3.Text = "---"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(21, 114)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(61, 13)
        Me.Label92.TabIndex = 44
        Me.Label92.Text = "---"
        '
        'lblPlotSide2
        '
        Me.lblPlotSide2.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlotSide2.Location = New System.Drawing.Point(21, 95)
        Me.lblPlotSide2.Name = "lblPlotSide2"
        Me.lblPlotSide2.Size = New System.Drawing.Size(61, 13)
        Me.lblPlotSide2.TabIndex = 43
        Me.lblPlotSide2.Text = "---"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(21, 95)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(61, 13)
        Me.Label94.TabIndex = 43
        Me.Label94.Text = "---"
        '
        'lblPlotSide1
        '
        Me.lblPlotSide1.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlotSide1.Location = New System.Drawing.Point(21, 75)
        Me.lblPlotSide1.Name = "lblPlotSide1"
        Me.lblPlotSide1.Size = New System.Drawing.Size(62, 13)
        Me.lblPlotSide1.TabIndex = 42
        Me.lblPlotSide1.Text = "---"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(21, 75)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(62, 13)
        Me.Label96.TabIndex = 42
        Me.Label96.Text = "---"
        '
        'Panel60
        '
        Me.Panel60.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel60.BackColor = System.Drawing.Color.DimGray
        Me.Panel60.Location = New System.Drawing.Point(18, 74)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(1, 20)
        Me.Panel60.TabIndex = 41
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.DimGray
        Me.Panel61.Location = New System.Drawing.Point(-1, 144)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(994, 1)
        Me.Panel61.TabIndex = 40
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.DimGray
        Me.Panel62.Location = New System.Drawing.Point(-1, 144)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(980, 1)
        Me.Panel62.TabIndex = 40
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(3, 131)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 13)
        Me.Label97.TabIndex = 38
        Me.Label97.Text = "n-"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(3, 131)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(21, 16)
        Me.Label98.TabIndex = 38
        Me.Label98.Text = "n-"
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.DimGray
        Me.Panel63.Location = New System.Drawing.Point(-1, 127)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(994, 1)
        Me.Panel63.TabIndex = 37
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.DimGray
        Me.Panel64.Location = New System.Drawing.Point(-1, 127)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(980, 1)
        Me.Panel64.TabIndex = 37
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(2, 115)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(17, 13)
        Me.Label99.TabIndex = 36
        Me.Label99.Text = "m-"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(2, 115)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(25, 16)
        Me.Label100.TabIndex = 36
        Me.Label100.Text = "m-"
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.DimGray
        Me.Panel65.Location = New System.Drawing.Point(-1, 111)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(989, 1)
        Me.Panel65.TabIndex = 35
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.DimGray
        Me.Panel66.Location = New System.Drawing.Point(-1, 111)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(980, 1)
        Me.Panel66.TabIndex = 35
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(3, 95)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(16, 13)
        Me.Label101.TabIndex = 34
        Me.Label101.Text = "i-"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(3, 95)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(17, 16)
        Me.Label102.TabIndex = 34
        Me.Label102.Text = "i-"
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.DimGray
        Me.Panel67.Location = New System.Drawing.Point(-1, 91)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(991, 1)
        Me.Panel67.TabIndex = 33
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.DimGray
        Me.Panel68.Location = New System.Drawing.Point(-1, 91)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(980, 1)
        Me.Panel68.TabIndex = 33
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.DimGray
        Me.Panel69.Location = New System.Drawing.Point(-1, 73)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(989, 1)
        Me.Panel69.TabIndex = 32
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(3, 77)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(16, 13)
        Me.Label103.TabIndex = 31
        Me.Label103.Text = "iq-"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(3, 77)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(26, 16)
        Me.Label104.TabIndex = 31
        Me.Label104.Text = "iq-"
        '
        'Panel71
        '
        Me.Panel71.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel71.BackColor = System.Drawing.Color.DimGray
        Me.Panel71.Location = New System.Drawing.Point(85, 2)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(1, 179)
        Me.Panel71.TabIndex = 30
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(5, 7)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(72, 13)
        Me.Label105.TabIndex = 29
        Me.Label105.Text = "tkxsps prq%flek"
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.DimGray
        Me.Panel73.Location = New System.Drawing.Point(-1, 2)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(991, 1)
        Me.Panel73.TabIndex = 28
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(-1, 263)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(478, 1)
        Me.Panel11.TabIndex = 42
        '
        'Panel23
        '
        Me.Panel23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel23.BackColor = System.Drawing.Color.DimGray
        Me.Panel23.Location = New System.Drawing.Point(220, -1)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1, 127)
        Me.Panel23.TabIndex = 39
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(220, 100)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(169, 20)
        Me.Label46.TabIndex = 38
        Me.Label46.Text = "mRrj&&nf{k.k ¼if'Pke cktq½"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(235, 54)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(154, 20)
        Me.Label48.TabIndex = 37
        Me.Label48.Text = "iqoZ&&if'Pke ¼nf{k.k cktq½"
        '
        'txtPlotTotalCountSide4
        '
        Me.txtPlotTotalCountSide4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlotTotalCountSide4.Location = New System.Drawing.Point(420, 101)
        Me.txtPlotTotalCountSide4.Name = "txtPlotTotalCountSide4"
        Me.txtPlotTotalCountSide4.Size = New System.Drawing.Size(53, 22)
        Me.txtPlotTotalCountSide4.TabIndex = 7
        '
        'txtPlotTotalCountSide3
        '
        Me.txtPlotTotalCountSide3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlotTotalCountSide3.Location = New System.Drawing.Point(420, 78)
        Me.txtPlotTotalCountSide3.Name = "txtPlotTotalCountSide3"
        Me.txtPlotTotalCountSide3.Size = New System.Drawing.Size(53, 22)
        Me.txtPlotTotalCountSide3.TabIndex = 6
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(244, 78)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(147, 20)
        Me.Label47.TabIndex = 33
        Me.Label47.Text = "mRrj&&nf{k.k ¼iqoZ cktq½"
        '
        'txtPlotTotalCountSide2
        '
        Me.txtPlotTotalCountSide2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlotTotalCountSide2.Location = New System.Drawing.Point(420, 54)
        Me.txtPlotTotalCountSide2.Name = "txtPlotTotalCountSide2"
        Me.txtPlotTotalCountSide2.Size = New System.Drawing.Size(53, 22)
        Me.txtPlotTotalCountSide2.TabIndex = 5
        '
        'txtPlotTotalCountSide1
        '
        Me.txtPlotTotalCountSide1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlotTotalCountSide1.Location = New System.Drawing.Point(420, 31)
        Me.txtPlotTotalCountSide1.Name = "txtPlotTotalCountSide1"
        Me.txtPlotTotalCountSide1.Size = New System.Drawing.Size(53, 22)
        Me.txtPlotTotalCountSide1.TabIndex = 4
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(240, 31)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(151, 20)
        Me.Label49.TabIndex = 29
        Me.Label49.Text = "iqoZ&&if'Pke ¼mRrj cktq½"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Lavender
        Me.Label45.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(223, 3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(132, 20)
        Me.Label45.TabIndex = 28
        Me.Label45.Text = "tkxsps ,dq.k eksteki"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Location = New System.Drawing.Point(0, 127)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(788, 1)
        Me.Panel19.TabIndex = 27
        '
        'txtPlotSide4
        '
        Me.txtPlotSide4.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlotSide4.Location = New System.Drawing.Point(87, 103)
        Me.txtPlotSide4.Name = "txtPlotSide4"
        Me.txtPlotSide4.Size = New System.Drawing.Size(127, 24)
        Me.txtPlotSide4.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(5, 96)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 20)
        Me.Label43.TabIndex = 25
        Me.Label43.Text = "nf{k.ksl %"
        '
        'txtPlotSide3
        '
        Me.txtPlotSide3.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlotSide3.Location = New System.Drawing.Point(87, 78)
        Me.txtPlotSide3.Name = "txtPlotSide3"
        Me.txtPlotSide3.Size = New System.Drawing.Size(127, 24)
        Me.txtPlotSide3.TabIndex = 2
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(10, 74)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 20)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = "mRrjsl %"
        '
        'txtPlotSide2
        '
        Me.txtPlotSide2.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlotSide2.Location = New System.Drawing.Point(87, 53)
        Me.txtPlotSide2.Name = "txtPlotSide2"
        Me.txtPlotSide2.Size = New System.Drawing.Size(127, 24)
        Me.txtPlotSide2.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(2, 52)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(68, 20)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "if'pesl %"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(0, 26)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(477, 2)
        Me.Panel18.TabIndex = 20
        '
        'txtPlotSide1
        '
        Me.txtPlotSide1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlotSide1.Location = New System.Drawing.Point(87, 28)
        Me.txtPlotSide1.Name = "txtPlotSide1"
        Me.txtPlotSide1.Size = New System.Drawing.Size(127, 24)
        Me.txtPlotSide1.TabIndex = 0
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(25, 29)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 20)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "iqosZl %"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Lavender
        Me.Label40.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 20)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = "tkxsps prq%flek"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.lstConstructionTypeSide2)
        Me.Panel5.Controls.Add(Me.lstConstructionTypeSide1)
        Me.Panel5.Controls.Add(Me.lstConstructionType1)
        Me.Panel5.Controls.Add(Me.cbGharkul)
        Me.Panel5.Controls.Add(Me.cbGotha)
        Me.Panel5.Controls.Add(Me.cbNoTax)
        Me.Panel5.Controls.Add(Me.cbVyavsay)
        Me.Panel5.Controls.Add(Me.cmbLatrin)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.cmbWaterConnection)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.txtSecondFloorSide2)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.txtSecondFloorSide1)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.txtFirstFloorSide2)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.cmbConstructionType)
        Me.Panel5.Controls.Add(Me.cbUdyog)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.txtFirstFloorSide1)
        Me.Panel5.Controls.Add(Me.txtConstructionTypeSide2)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.txtConstructionTypeSide1)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Panel15)
        Me.Panel5.Controls.Add(Me.Panel14)
        Me.Panel5.Controls.Add(Me.Panel10)
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Location = New System.Drawing.Point(477, -1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(306, 241)
        Me.Panel5.TabIndex = 9
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(-1, 27)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(389, 2)
        Me.Panel6.TabIndex = 10
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.LightGray
        Me.Panel7.Location = New System.Drawing.Point(-42, 98)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(389, 1)
        Me.Panel7.TabIndex = 89
        '
        'lstConstructionTypeSide2
        '
        Me.lstConstructionTypeSide2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConstructionTypeSide2.FormattingEnabled = True
        Me.lstConstructionTypeSide2.ItemHeight = 15
        Me.lstConstructionTypeSide2.Location = New System.Drawing.Point(241, 54)
        Me.lstConstructionTypeSide2.Name = "lstConstructionTypeSide2"
        Me.lstConstructionTypeSide2.Size = New System.Drawing.Size(54, 34)
        Me.lstConstructionTypeSide2.TabIndex = 88
        '
        'lstConstructionTypeSide1
        '
        Me.lstConstructionTypeSide1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConstructionTypeSide1.FormattingEnabled = True
        Me.lstConstructionTypeSide1.ItemHeight = 15
        Me.lstConstructionTypeSide1.Location = New System.Drawing.Point(178, 54)
        Me.lstConstructionTypeSide1.Name = "lstConstructionTypeSide1"
        Me.lstConstructionTypeSide1.Size = New System.Drawing.Size(54, 34)
        Me.lstConstructionTypeSide1.TabIndex = 87
        '
        'lstConstructionType1
        '
        Me.lstConstructionType1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lstConstructionType1.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConstructionType1.FormattingEnabled = True
        Me.lstConstructionType1.Location = New System.Drawing.Point(5, 54)
        Me.lstConstructionType1.Name = "lstConstructionType1"
        Me.lstConstructionType1.Size = New System.Drawing.Size(163, 43)
        Me.lstConstructionType1.TabIndex = 86
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteItemToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(135, 26)
        '
        'DeleteItemToolStripMenuItem
        '
        Me.DeleteItemToolStripMenuItem.Name = "DeleteItemToolStripMenuItem"
        Me.DeleteItemToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.DeleteItemToolStripMenuItem.Text = "Delete Item"
        '
        'cbGharkul
        '
        Me.cbGharkul.AutoSize = True
        Me.cbGharkul.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbGharkul.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGharkul.Location = New System.Drawing.Point(121, 219)
        Me.cbGharkul.Name = "cbGharkul"
        Me.cbGharkul.Size = New System.Drawing.Size(67, 24)
        Me.cbGharkul.TabIndex = 12
        Me.cbGharkul.Text = "?kjdqy"
        Me.cbGharkul.UseVisualStyleBackColor = True
        '
        'cbGotha
        '
        Me.cbGotha.AutoSize = True
        Me.cbGotha.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbGotha.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGotha.Location = New System.Drawing.Point(186, 219)
        Me.cbGotha.Name = "cbGotha"
        Me.cbGotha.Size = New System.Drawing.Size(118, 24)
        Me.cbGotha.TabIndex = 13
        Me.cbGotha.Text = "tukojkpk xksBk"
        Me.cbGotha.UseVisualStyleBackColor = True
        '
        'cbNoTax
        '
        Me.cbNoTax.AutoSize = True
        Me.cbNoTax.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbNoTax.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNoTax.Location = New System.Drawing.Point(195, 193)
        Me.cbNoTax.Name = "cbNoTax"
        Me.cbNoTax.Size = New System.Drawing.Size(109, 24)
        Me.cbNoTax.TabIndex = 11
        Me.cbNoTax.Text = "dj ykxq ukgh"
        Me.cbNoTax.UseVisualStyleBackColor = True
        '
        'cbVyavsay
        '
        Me.cbVyavsay.AutoSize = True
        Me.cbVyavsay.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbVyavsay.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVyavsay.Location = New System.Drawing.Point(117, 193)
        Me.cbVyavsay.Name = "cbVyavsay"
        Me.cbVyavsay.Size = New System.Drawing.Size(73, 24)
        Me.cbVyavsay.TabIndex = 10
        Me.cbVyavsay.Text = "O;olk;"
        Me.cbVyavsay.UseVisualStyleBackColor = True
        '
        'cmbLatrin
        '
        Me.cmbLatrin.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLatrin.FormattingEnabled = True
        Me.cmbLatrin.Items.AddRange(New Object() {"vkgs", "ukgh"})
        Me.cmbLatrin.Location = New System.Drawing.Point(236, 169)
        Me.cmbLatrin.Name = "cmbLatrin"
        Me.cmbLatrin.Size = New System.Drawing.Size(60, 24)
        Me.cmbLatrin.TabIndex = 8
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(164, 170)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 18)
        Me.Label20.TabIndex = 81
        Me.Label20.Text = "laMkl"
        '
        'cmbWaterConnection
        '
        Me.cmbWaterConnection.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWaterConnection.FormattingEnabled = True
        Me.cmbWaterConnection.Items.AddRange(New Object() {"vkgs", "ukgh"})
        Me.cmbWaterConnection.Location = New System.Drawing.Point(88, 169)
        Me.cmbWaterConnection.Name = "cmbWaterConnection"
        Me.cmbWaterConnection.Size = New System.Drawing.Size(58, 24)
        Me.cmbWaterConnection.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Kruti Dev 016", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(237, 126)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 12)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "mRrj&&nf{k.k"
        '
        'txtSecondFloorSide2
        '
        Me.txtSecondFloorSide2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecondFloorSide2.Location = New System.Drawing.Point(240, 142)
        Me.txtSecondFloorSide2.Name = "txtSecondFloorSide2"
        Me.txtSecondFloorSide2.Size = New System.Drawing.Size(55, 22)
        Me.txtSecondFloorSide2.TabIndex = 6
        Me.txtSecondFloorSide2.Text = "0"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Kruti Dev 016", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(177, 126)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "iqoZ&&if'Pke"
        '
        'txtSecondFloorSide1
        '
        Me.txtSecondFloorSide1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecondFloorSide1.Location = New System.Drawing.Point(177, 142)
        Me.txtSecondFloorSide1.Name = "txtSecondFloorSide1"
        Me.txtSecondFloorSide1.Size = New System.Drawing.Size(55, 22)
        Me.txtSecondFloorSide1.TabIndex = 5
        Me.txtSecondFloorSide1.Text = "0"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(26, 138)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 18)
        Me.Label19.TabIndex = 75
        Me.Label19.Text = "nqljk etyk"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Kruti Dev 016", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(238, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 12)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "mRrj&&nf{k.k"
        '
        'txtFirstFloorSide2
        '
        Me.txtFirstFloorSide2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstFloorSide2.Location = New System.Drawing.Point(241, 103)
        Me.txtFirstFloorSide2.Name = "txtFirstFloorSide2"
        Me.txtFirstFloorSide2.Size = New System.Drawing.Size(55, 22)
        Me.txtFirstFloorSide2.TabIndex = 4
        Me.txtFirstFloorSide2.Text = "0"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Lavender
        Me.Label14.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(238, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 16)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "iqoZ cktq"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Lavender
        Me.Label15.Font = New System.Drawing.Font("Kruti Dev 016", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(238, -1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 12)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "mRrj&&nf{k.k"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Lavender
        Me.Label10.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(175, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 15)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "mRrj cktq"
        '
        'cmbConstructionType
        '
        Me.cmbConstructionType.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConstructionType.FormattingEnabled = True
        Me.cmbConstructionType.Location = New System.Drawing.Point(5, 31)
        Me.cmbConstructionType.Name = "cmbConstructionType"
        Me.cmbConstructionType.Size = New System.Drawing.Size(163, 21)
        Me.cmbConstructionType.TabIndex = 0
        '
        'cbUdyog
        '
        Me.cbUdyog.AutoSize = True
        Me.cbUdyog.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbUdyog.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUdyog.Location = New System.Drawing.Point(49, 193)
        Me.cbUdyog.Name = "cbUdyog"
        Me.cbUdyog.Size = New System.Drawing.Size(61, 24)
        Me.cbUdyog.TabIndex = 9
        Me.cbUdyog.Text = "m|ksx"
        Me.cbUdyog.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Kruti Dev 016", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(178, 88)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 12)
        Me.Label31.TabIndex = 52
        Me.Label31.Text = "iqoZ&&if'Pke"
        '
        'txtFirstFloorSide1
        '
        Me.txtFirstFloorSide1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstFloorSide1.Location = New System.Drawing.Point(178, 103)
        Me.txtFirstFloorSide1.Name = "txtFirstFloorSide1"
        Me.txtFirstFloorSide1.Size = New System.Drawing.Size(55, 22)
        Me.txtFirstFloorSide1.TabIndex = 3
        Me.txtFirstFloorSide1.Text = "0"
        '
        'txtConstructionTypeSide2
        '
        Me.txtConstructionTypeSide2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConstructionTypeSide2.Location = New System.Drawing.Point(239, 30)
        Me.txtConstructionTypeSide2.Name = "txtConstructionTypeSide2"
        Me.txtConstructionTypeSide2.Size = New System.Drawing.Size(57, 22)
        Me.txtConstructionTypeSide2.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Lavender
        Me.Label12.Font = New System.Drawing.Font("Kruti Dev 016", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(175, -1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "iqoZ&&if'Pke"
        '
        'txtConstructionTypeSide1
        '
        Me.txtConstructionTypeSide1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConstructionTypeSide1.Location = New System.Drawing.Point(176, 30)
        Me.txtConstructionTypeSide1.Name = "txtConstructionTypeSide1"
        Me.txtConstructionTypeSide1.Size = New System.Drawing.Size(57, 22)
        Me.txtConstructionTypeSide1.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 169)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(76, 18)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "uG dusD'ku"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(27, 102)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 18)
        Me.Label29.TabIndex = 37
        Me.Label29.Text = "ifgyk etyk"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.LightGray
        Me.Panel15.Location = New System.Drawing.Point(-1, 191)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(389, 1)
        Me.Panel15.TabIndex = 24
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.LightGray
        Me.Panel14.Location = New System.Drawing.Point(-1, 166)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(389, 1)
        Me.Panel14.TabIndex = 22
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.LightGray
        Me.Panel10.Location = New System.Drawing.Point(-1, 52)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(389, 1)
        Me.Panel10.TabIndex = 14
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.LightGray
        Me.Panel9.Location = New System.Drawing.Point(235, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 78)
        Me.Panel9.TabIndex = 13
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BackColor = System.Drawing.Color.LightGray
        Me.Panel8.Location = New System.Drawing.Point(174, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 78)
        Me.Panel8.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Lavender
        Me.Label11.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(167, 25)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "cka/kdkekpk izdkj"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Lavender
        Me.Label21.Location = New System.Drawing.Point(1, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(304, 25)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Label21"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Lavender
        Me.Label13.Location = New System.Drawing.Point(3, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(780, 23)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Label13"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtBhogwatdar)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.txtWifeName)
        Me.Panel3.Controls.Add(Me.txtName)
        Me.Panel3.Controls.Add(Me.txtPropNo)
        Me.Panel3.Controls.Add(Me.txtSrNo)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(3, 124)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(788, 81)
        Me.Panel3.TabIndex = 1
        '
        'txtBhogwatdar
        '
        Me.txtBhogwatdar.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBhogwatdar.Location = New System.Drawing.Point(201, 54)
        Me.txtBhogwatdar.Name = "txtBhogwatdar"
        Me.txtBhogwatdar.Size = New System.Drawing.Size(248, 27)
        Me.txtBhogwatdar.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(54, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "HkksxoVnkjkps uko %"
        '
        'txtWifeName
        '
        Me.txtWifeName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWifeName.Location = New System.Drawing.Point(570, 28)
        Me.txtWifeName.Name = "txtWifeName"
        Me.txtWifeName.Size = New System.Drawing.Size(200, 27)
        Me.txtWifeName.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(201, 28)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(248, 27)
        Me.txtName.TabIndex = 2
        '
        'txtPropNo
        '
        Me.txtPropNo.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPropNo.Location = New System.Drawing.Point(394, 3)
        Me.txtPropNo.Name = "txtPropNo"
        Me.txtPropNo.Size = New System.Drawing.Size(55, 27)
        Me.txtPropNo.TabIndex = 1
        '
        'txtSrNo
        '
        Me.txtSrNo.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSrNo.Location = New System.Drawing.Point(201, 3)
        Me.txtSrNo.Name = "txtSrNo"
        Me.txtSrNo.Size = New System.Drawing.Size(55, 27)
        Me.txtSrNo.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(473, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "iRuhps uko %"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "ekyeRrk /kkjdkps uko %"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(262, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "ekyeRrk dzeakd %"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(143, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 20)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "v-dz %"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.txtSun2)
        Me.Panel2.Controls.Add(Me.txtSun1)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.btnSearchWindow)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.dt1)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.cmbVillage)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.cmbGram)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cmbTaluka)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.cmbDistrict)
        Me.Panel2.Location = New System.Drawing.Point(4, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(788, 83)
        Me.Panel2.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(679, 42)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 34)
        Me.Button5.TabIndex = 20
        Me.Button5.Text = "Stop Update"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(679, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 34)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Start Update"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(539, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 20)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "rs"
        '
        'txtSun2
        '
        Me.txtSun2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSun2.Location = New System.Drawing.Point(561, 4)
        Me.txtSun2.Mask = "0000-0000"
        Me.txtSun2.Name = "txtSun2"
        Me.txtSun2.Size = New System.Drawing.Size(66, 22)
        Me.txtSun2.TabIndex = 2
        '
        'txtSun1
        '
        Me.txtSun1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSun1.Location = New System.Drawing.Point(468, 4)
        Me.txtSun1.Mask = "0000-0000"
        Me.txtSun1.Name = "txtSun1"
        Me.txtSun1.Size = New System.Drawing.Size(68, 22)
        Me.txtSun1.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(397, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 20)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "lu"
        '
        'btnSearchWindow
        '
        Me.btnSearchWindow.Location = New System.Drawing.Point(637, 24)
        Me.btnSearchWindow.Name = "btnSearchWindow"
        Me.btnSearchWindow.Size = New System.Drawing.Size(23, 29)
        Me.btnSearchWindow.TabIndex = 14
        Me.btnSearchWindow.Text = "Search..."
        Me.btnSearchWindow.UseVisualStyleBackColor = True
        Me.btnSearchWindow.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(127, 6)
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
        Me.dt1.Location = New System.Drawing.Point(199, 3)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(113, 25)
        Me.dt1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(353, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "xko eksgkYyk %"
        '
        'cmbVillage
        '
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(468, 56)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(157, 28)
        Me.cmbVillage.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(99, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "xzkeiapk;r %"
        '
        'cmbGram
        '
        Me.cmbGram.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGram.FormattingEnabled = True
        Me.cmbGram.Location = New System.Drawing.Point(199, 55)
        Me.cmbGram.Name = "cmbGram"
        Me.cmbGram.Size = New System.Drawing.Size(133, 28)
        Me.cmbGram.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(395, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "rkyqdk %"
        '
        'cmbTaluka
        '
        Me.cmbTaluka.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTaluka.FormattingEnabled = True
        Me.cmbTaluka.Location = New System.Drawing.Point(468, 29)
        Me.cmbTaluka.Name = "cmbTaluka"
        Me.cmbTaluka.Size = New System.Drawing.Size(158, 28)
        Me.cmbTaluka.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(132, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "ftYgk %"
        '
        'cmbDistrict
        '
        Me.cmbDistrict.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDistrict.FormattingEnabled = True
        Me.cmbDistrict.Location = New System.Drawing.Point(199, 28)
        Me.cmbDistrict.Name = "cmbDistrict"
        Me.cmbDistrict.Size = New System.Drawing.Size(133, 28)
        Me.cmbDistrict.TabIndex = 3
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel20.Location = New System.Drawing.Point(799, -10)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(2, 703)
        Me.Panel20.TabIndex = 12
        '
        'pnlSearch
        '
        Me.pnlSearch.BackColor = System.Drawing.Color.Transparent
        Me.pnlSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSearch.Controls.Add(Me.cmbsr)
        Me.pnlSearch.Controls.Add(Me.cmbDistrict1)
        Me.pnlSearch.Controls.Add(Me.cmbTaluka1)
        Me.pnlSearch.Controls.Add(Me.cmbGram1)
        Me.pnlSearch.Controls.Add(Me.cmbVillage1)
        Me.pnlSearch.Controls.Add(Me.lblTotalRecords)
        Me.pnlSearch.Controls.Add(Me.Label32)
        Me.pnlSearch.Controls.Add(Me.cmbList)
        Me.pnlSearch.Controls.Add(Me.btnSearch)
        Me.pnlSearch.Controls.Add(Me.Label26)
        Me.pnlSearch.Controls.Add(Me.Label22)
        Me.pnlSearch.Controls.Add(Me.Label23)
        Me.pnlSearch.Controls.Add(Me.Label24)
        Me.pnlSearch.Controls.Add(Me.Label25)
        Me.pnlSearch.Location = New System.Drawing.Point(802, 2)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(225, 670)
        Me.pnlSearch.TabIndex = 16
        '
        'cmbsr
        '
        Me.cmbsr.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmbsr.FormattingEnabled = True
        Me.cmbsr.ItemHeight = 16
        Me.cmbsr.Location = New System.Drawing.Point(3, 174)
        Me.cmbsr.Name = "cmbsr"
        Me.cmbsr.Size = New System.Drawing.Size(43, 452)
        Me.cmbsr.TabIndex = 92
        '
        'cmbDistrict1
        '
        Me.cmbDistrict1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDistrict1.FormattingEnabled = True
        Me.cmbDistrict1.Location = New System.Drawing.Point(104, 26)
        Me.cmbDistrict1.Name = "cmbDistrict1"
        Me.cmbDistrict1.Size = New System.Drawing.Size(93, 25)
        Me.cmbDistrict1.TabIndex = 0
        '
        'cmbTaluka1
        '
        Me.cmbTaluka1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTaluka1.FormattingEnabled = True
        Me.cmbTaluka1.Location = New System.Drawing.Point(104, 55)
        Me.cmbTaluka1.Name = "cmbTaluka1"
        Me.cmbTaluka1.Size = New System.Drawing.Size(93, 25)
        Me.cmbTaluka1.TabIndex = 1
        '
        'cmbGram1
        '
        Me.cmbGram1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGram1.FormattingEnabled = True
        Me.cmbGram1.Location = New System.Drawing.Point(104, 85)
        Me.cmbGram1.Name = "cmbGram1"
        Me.cmbGram1.Size = New System.Drawing.Size(93, 25)
        Me.cmbGram1.TabIndex = 2
        '
        'cmbVillage1
        '
        Me.cmbVillage1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage1.FormattingEnabled = True
        Me.cmbVillage1.Location = New System.Drawing.Point(104, 115)
        Me.cmbVillage1.Name = "cmbVillage1"
        Me.cmbVillage1.Size = New System.Drawing.Size(93, 25)
        Me.cmbVillage1.TabIndex = 3
        '
        'lblTotalRecords
        '
        Me.lblTotalRecords.AutoSize = True
        Me.lblTotalRecords.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRecords.Location = New System.Drawing.Point(177, 650)
        Me.lblTotalRecords.Name = "lblTotalRecords"
        Me.lblTotalRecords.Size = New System.Drawing.Size(22, 16)
        Me.lblTotalRecords.TabIndex = 91
        Me.lblTotalRecords.Text = "00"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(59, 650)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(119, 16)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "Record[s] Found :"
        '
        'cmbList
        '
        Me.cmbList.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmbList.FormattingEnabled = True
        Me.cmbList.ItemHeight = 16
        Me.cmbList.Location = New System.Drawing.Point(46, 174)
        Me.cmbList.Name = "cmbList"
        Me.cmbList.Size = New System.Drawing.Size(158, 452)
        Me.cmbList.TabIndex = 5
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnSearch.Location = New System.Drawing.Point(100, 147)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(103, 23)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.SlateGray
        Me.Label26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Yellow
        Me.Label26.Location = New System.Drawing.Point(1, 1)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(222, 22)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "SEARCH DATA"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(-3, 119)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(95, 20)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "xko eksgkYyk %"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(11, 89)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 20)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "xzkeiapk;r %"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(38, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 20)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "rkyqdk %"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(43, 29)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "ftYgk %"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 6000
        '
        'FrmApplicationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.BackgroundImage = My.Resources.Resources.mdi_bg1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1028, 693)
        Me.Controls.Add(Me.pnlSearch)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmApplicationForm"
        Me.Text = "FrmApplicationForm"
        Me.Panel1.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
