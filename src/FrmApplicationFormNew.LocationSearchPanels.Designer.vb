Partial Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmApplicationFormNew))
        Me.Label19.Text = "पहिला मजला :"
        Me.Label19.Visible = False
        Me.txtFirstFloorSide1.Location = New System.Drawing.Point(1035, 78)
        Me.txtFirstFloorSide1.Name = "txtFirstFloorSide1"
        Me.txtFirstFloorSide1.Size = New System.Drawing.Size(42, 20)
        Me.txtFirstFloorSide1.TabIndex = 5
        Me.txtFirstFloorSide1.Text = "0"
        Me.txtFirstFloorSide1.Visible = False
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(1215, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(68, 18)
        Me.Label29.TabIndex = 37
        Me.Label29.Text = "दुसरा मजला :"
        Me.Label29.Visible = False
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(1148, 501)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 16)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "To :"
        Me.Label34.Visible = False
        Me.txtTo.Location = New System.Drawing.Point(1181, 499)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(39, 20)
        Me.txtTo.TabIndex = 96
        Me.txtTo.Visible = False
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(1026, 501)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 16)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "From :"
        Me.Label33.Visible = False
        Me.txtFrom.Location = New System.Drawing.Point(1106, 499)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(39, 20)
        Me.txtFrom.TabIndex = 94
        Me.txtFrom.Visible = False
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblSql)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.txtSun2)
        Me.Panel2.Controls.Add(Me.txtSun1)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.btnSearchWindow)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.dt1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.cmbGram)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cmbTaluka)
        Me.Panel2.Controls.Add(Me.cmbDistrict)
        Me.Panel2.Location = New System.Drawing.Point(1126, 14)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(64, 40)
        Me.Panel2.TabIndex = 0
        Me.Panel2.Visible = False
        Me.lblSql.AutoSize = True
        Me.lblSql.Location = New System.Drawing.Point(19, 20)
        Me.lblSql.Name = "lblSql"
        Me.lblSql.Size = New System.Drawing.Size(13, 13)
        Me.lblSql.TabIndex = 21
        Me.lblSql.Text = ".."
        Me.lblSql.Visible = False
        Me.Button5.Location = New System.Drawing.Point(679, 42)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 34)
        Me.Button5.TabIndex = 20
        Me.Button5.Text = "Stop Update"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        Me.Button3.Location = New System.Drawing.Point(679, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 34)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Start Update"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(270, 155)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 20)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "rs"
        Me.txtSun2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSun2.Location = New System.Drawing.Point(292, 154)
        Me.txtSun2.Mask = "0000-0000"
        Me.txtSun2.Name = "txtSun2"
        Me.txtSun2.Size = New System.Drawing.Size(66, 22)
        Me.txtSun2.TabIndex = 2
        Me.txtSun1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSun1.Location = New System.Drawing.Point(97, 154)
        Me.txtSun1.Mask = "0000-0000"
        Me.txtSun1.Name = "txtSun1"
        Me.txtSun1.Size = New System.Drawing.Size(68, 22)
        Me.txtSun1.TabIndex = 1
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(26, 153)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(28, 20)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "lu"
        Me.btnSearchWindow.Location = New System.Drawing.Point(637, 24)
        Me.btnSearchWindow.Name = "btnSearchWindow"
        Me.btnSearchWindow.Size = New System.Drawing.Size(23, 29)
        Me.btnSearchWindow.TabIndex = 14
        Me.btnSearchWindow.Text = "Search..."
        Me.btnSearchWindow.UseVisualStyleBackColor = True
        Me.btnSearchWindow.Visible = False
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(25, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(57, 20)
        Me.Label50.TabIndex = 13
        Me.Label50.Text = "fnukad %"
        Me.dt1.CustomFormat = "dd/MM/yyyy"
        Me.dt1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dt1.Location = New System.Drawing.Point(97, 3)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(113, 25)
        Me.dt1.TabIndex = 0
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(-3, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "xzkeiapk;r %"
        Me.cmbGram.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGram.FormattingEnabled = True
        Me.cmbGram.Location = New System.Drawing.Point(97, 55)
        Me.cmbGram.Name = "cmbGram"
        Me.cmbGram.Size = New System.Drawing.Size(133, 28)
        Me.cmbGram.TabIndex = 5
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "rkyqdk %"
        Me.cmbTaluka.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTaluka.FormattingEnabled = True
        Me.cmbTaluka.Location = New System.Drawing.Point(97, 97)
        Me.cmbTaluka.Name = "cmbTaluka"
        Me.cmbTaluka.Size = New System.Drawing.Size(158, 28)
        Me.cmbTaluka.TabIndex = 4
        Me.cmbDistrict.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDistrict.FormattingEnabled = True
        Me.cmbDistrict.Location = New System.Drawing.Point(97, 28)
        Me.cmbDistrict.Name = "cmbDistrict"
        Me.cmbDistrict.Size = New System.Drawing.Size(133, 28)
        Me.cmbDistrict.TabIndex = 3
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1259, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "ftYgk %"
        Me.Label2.Visible = False
        Me.txtConstructionTotalYear1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConstructionTotalYear1.Location = New System.Drawing.Point(1255, 461)
        Me.txtConstructionTotalYear1.Name = "txtConstructionTotalYear1"
        Me.txtConstructionTotalYear1.Size = New System.Drawing.Size(42, 24)
        Me.txtConstructionTotalYear1.TabIndex = 3
        Me.txtConstructionTotalYear1.Text = "0"
        Me.txtConstructionTotalYear1.Visible = False
        Me.txtConstructionTypeCatagery.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConstructionTypeCatagery.Location = New System.Drawing.Point(1264, 371)
        Me.txtConstructionTypeCatagery.Name = "txtConstructionTypeCatagery"
        Me.txtConstructionTypeCatagery.Size = New System.Drawing.Size(33, 22)
        Me.txtConstructionTypeCatagery.TabIndex = 9
        Me.txtConstructionTypeCatagery.Visible = False
        Me.lstConstructionTypeCatagery.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConstructionTypeCatagery.FormattingEnabled = True
        Me.lstConstructionTypeCatagery.ItemHeight = 15
        Me.lstConstructionTypeCatagery.Location = New System.Drawing.Point(1264, 396)
        Me.lstConstructionTypeCatagery.Name = "lstConstructionTypeCatagery"
        Me.lstConstructionTypeCatagery.Size = New System.Drawing.Size(73, 19)
        Me.lstConstructionTypeCatagery.TabIndex = 90
        Me.lstConstructionTypeCatagery.Visible = False
        Me.btnBuildTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBuildTable.Location = New System.Drawing.Point(1065, 136)
        Me.btnBuildTable.Name = "btnBuildTable"
        Me.btnBuildTable.Size = New System.Drawing.Size(101, 21)
        Me.btnBuildTable.TabIndex = 10
        Me.btnBuildTable.Text = "&Build Table"
        Me.btnBuildTable.UseVisualStyleBackColor = False
        Me.btnBuildTable.Visible = False
        Me.txtConstructionTotalYear.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConstructionTotalYear.Location = New System.Drawing.Point(1212, 460)
        Me.txtConstructionTotalYear.Name = "txtConstructionTotalYear"
        Me.txtConstructionTotalYear.Size = New System.Drawing.Size(39, 24)
        Me.txtConstructionTotalYear.TabIndex = 1
        Me.txtConstructionTotalYear.Text = "0"
        Me.txtConstructionTotalYear.Visible = False
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(1081, 459)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(137, 20)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "बांधकामाचे एकून वर्ष :"
        Me.Label42.Visible = False
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel20.Location = New System.Drawing.Point(853, -10)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(2, 727)
        Me.Panel20.TabIndex = 12
        Me.pnlSearch.BackColor = System.Drawing.Color.Transparent
        Me.pnlSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSearch.Controls.Add(Me.Panel81)
        Me.pnlSearch.Controls.Add(Me.Panel80)
        Me.pnlSearch.Controls.Add(Me.Panel79)
        Me.pnlSearch.Controls.Add(Me.Panel72)
        Me.pnlSearch.Controls.Add(Me.Label22)
        Me.pnlSearch.Controls.Add(Me.btnStopUpdateImg)
        Me.pnlSearch.Controls.Add(Me.btnStartUpdateImg)
        Me.pnlSearch.Controls.Add(Me.btnSearchImg)
        Me.pnlSearch.Controls.Add(Me.txtSearch)
        Me.pnlSearch.Controls.Add(Me.cmbsr)
        Me.pnlSearch.Controls.Add(Me.cmbVillage1)
        Me.pnlSearch.Controls.Add(Me.lblTotalRecords)
        Me.pnlSearch.Controls.Add(Me.Label32)
        Me.pnlSearch.Controls.Add(Me.cmbList)
        Me.pnlSearch.Controls.Add(Me.btnSearch)
        Me.pnlSearch.Controls.Add(Me.Label26)
        Me.pnlSearch.Controls.Add(Me.Panel47)
        Me.pnlSearch.Location = New System.Drawing.Point(854, 2)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(256, 722)
        Me.pnlSearch.TabIndex = 16
        Me.Panel81.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel81.Location = New System.Drawing.Point(-4, 696)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(280, 2)
        Me.Panel81.TabIndex = 133
        Me.Panel80.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel80.Location = New System.Drawing.Point(-15, 129)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(280, 2)
        Me.Panel80.TabIndex = 131
        Me.Panel79.BackColor = System.Drawing.Color.Black
        Me.Panel79.Location = New System.Drawing.Point(119, 56)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(2, 74)
        Me.Panel79.TabIndex = 130
        Me.Panel72.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel72.Location = New System.Drawing.Point(-18, 56)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(280, 2)
        Me.Panel72.TabIndex = 129
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 21)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "गाव / मोहोल्ला :"
        Me.btnStopUpdateImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopUpdateImg.Image = CType(resources.GetObject("btnStopUpdateImg.Image"), System.Drawing.Image)
        Me.btnStopUpdateImg.Location = New System.Drawing.Point(6, 96)
        Me.btnStopUpdateImg.Name = "btnStopUpdateImg"
        Me.btnStopUpdateImg.Size = New System.Drawing.Size(106, 29)
        Me.btnStopUpdateImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnStopUpdateImg.TabIndex = 128
        Me.btnStopUpdateImg.TabStop = False
        Me.btnStartUpdateImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartUpdateImg.Image = CType(resources.GetObject("btnStartUpdateImg.Image"), System.Drawing.Image)
        Me.btnStartUpdateImg.Location = New System.Drawing.Point(6, 63)
        Me.btnStartUpdateImg.Name = "btnStartUpdateImg"
        Me.btnStartUpdateImg.Size = New System.Drawing.Size(107, 29)
        Me.btnStartUpdateImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnStartUpdateImg.TabIndex = 127
        Me.btnStartUpdateImg.TabStop = False
        Me.btnSearchImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSearchImg.Image = CType(resources.GetObject("btnSearchImg.Image"), System.Drawing.Image)
        Me.btnSearchImg.Location = New System.Drawing.Point(124, 64)
        Me.btnSearchImg.Name = "btnSearchImg"
        Me.btnSearchImg.Size = New System.Drawing.Size(126, 57)
        Me.btnSearchImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSearchImg.TabIndex = 126
        Me.btnSearchImg.TabStop = False
        Me.txtSearch.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(2, 134)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(250, 27)
        Me.txtSearch.TabIndex = 97
        Me.cmbsr.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsr.ForeColor = System.Drawing.Color.Black
        Me.cmbsr.FormattingEnabled = True
        Me.cmbsr.ItemHeight = 16
        Me.cmbsr.Location = New System.Drawing.Point(2, 163)
        Me.cmbsr.Name = "cmbsr"
        Me.cmbsr.Size = New System.Drawing.Size(70, 484)
        Me.cmbsr.TabIndex = 92
        Me.cmbVillage1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage1.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage1.FormattingEnabled = True
        Me.cmbVillage1.Location = New System.Drawing.Point(122, 28)
        Me.cmbVillage1.Name = "cmbVillage1"
        Me.cmbVillage1.Size = New System.Drawing.Size(128, 25)
        Me.cmbVillage1.TabIndex = 3
        Me.lblTotalRecords.AutoSize = True
        Me.lblTotalRecords.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRecords.Location = New System.Drawing.Point(206, 702)
        Me.lblTotalRecords.Name = "lblTotalRecords"
        Me.lblTotalRecords.Size = New System.Drawing.Size(22, 16)
        Me.lblTotalRecords.TabIndex = 91
        Me.lblTotalRecords.Text = "00"
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(73, 701)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(119, 16)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "Record[s] Found :"
        Me.cmbList.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbList.ForeColor = System.Drawing.Color.Black
        Me.cmbList.FormattingEnabled = True
        Me.cmbList.ItemHeight = 16
        Me.cmbList.Location = New System.Drawing.Point(74, 162)
        Me.cmbList.Name = "cmbList"
        Me.cmbList.Size = New System.Drawing.Size(177, 484)
        Me.cmbList.TabIndex = 5
        Me.btnSearch.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnSearch.Location = New System.Drawing.Point(222, 61)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(103, 37)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        Me.btnSearch.Visible = False
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(1, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(253, 25)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "SEARCH DATA"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel47.AutoScroll = True
        Me.Panel47.BackColor = System.Drawing.Color.AntiqueWhite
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
        Me.Panel47.Controls.Add(Me.lblWaterTaxGross)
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
        Me.Panel47.Location = New System.Drawing.Point(15, 643)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(11, 23)
        Me.Panel47.TabIndex = 43
        Me.Panel47.Visible = False
        Me.lblConstructionAreaSQFTRate5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate5.Location = New System.Drawing.Point(366, 147)
        Me.lblConstructionAreaSQFTRate5.Name = "lblConstructionAreaSQFTRate5"
        Me.lblConstructionAreaSQFTRate5.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate5.TabIndex = 163
        Me.lblConstructionAreaSQFTRate5.Text = "0.00"
        Me.lblConstructionAreaSQFTRate5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstructionAreaSQFTRate4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate4.Location = New System.Drawing.Point(366, 130)
        Me.lblConstructionAreaSQFTRate4.Name = "lblConstructionAreaSQFTRate4"
        Me.lblConstructionAreaSQFTRate4.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate4.TabIndex = 161
        Me.lblConstructionAreaSQFTRate4.Text = "0.00"
        Me.lblConstructionAreaSQFTRate4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBhumiTax5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax5.Location = New System.Drawing.Point(592, 146)
        Me.lblBhumiTax5.Name = "lblBhumiTax5"
        Me.lblBhumiTax5.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax5.TabIndex = 160
        Me.lblBhumiTax5.Text = "0.00"
        Me.lblHomeTax5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax5.Location = New System.Drawing.Point(554, 147)
        Me.lblHomeTax5.Name = "lblHomeTax5"
        Me.lblHomeTax5.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax5.TabIndex = 159
        Me.lblHomeTax5.Text = "0.00"
        Me.lblBhumiTax4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax4.Location = New System.Drawing.Point(591, 129)
        Me.lblBhumiTax4.Name = "lblBhumiTax4"
        Me.lblBhumiTax4.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax4.TabIndex = 158
        Me.lblBhumiTax4.Text = "0.00"
        Me.lblHomeTax4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax4.Location = New System.Drawing.Point(552, 130)
        Me.lblHomeTax4.Name = "lblHomeTax4"
        Me.lblHomeTax4.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax4.TabIndex = 157
        Me.lblHomeTax4.Text = "0.00"
        Me.lblConstructionAreaSideB5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB5.Location = New System.Drawing.Point(331, 146)
        Me.lblConstructionAreaSideB5.Name = "lblConstructionAreaSideB5"
        Me.lblConstructionAreaSideB5.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideB5.TabIndex = 156
        Me.lblConstructionAreaSideB5.Text = "00"
        Me.lblConstructionAreaSideA5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA5.Location = New System.Drawing.Point(295, 145)
        Me.lblConstructionAreaSideA5.Name = "lblConstructionAreaSideA5"
        Me.lblConstructionAreaSideA5.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA5.TabIndex = 155
        Me.lblConstructionAreaSideA5.Text = "00"
        Me.lblConstructionAreaSideB4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB4.Location = New System.Drawing.Point(331, 131)
        Me.lblConstructionAreaSideB4.Name = "lblConstructionAreaSideB4"
        Me.lblConstructionAreaSideB4.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideB4.TabIndex = 154
        Me.lblConstructionAreaSideB4.Text = "00"
        Me.lblConstructionAreaSideA4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA4.Location = New System.Drawing.Point(295, 130)
        Me.lblConstructionAreaSideA4.Name = "lblConstructionAreaSideA4"
        Me.lblConstructionAreaSideA4.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA4.TabIndex = 153
        Me.lblConstructionAreaSideA4.Text = "00"
        Me.lblOption.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOption.Location = New System.Drawing.Point(88, 165)
        Me.lblOption.Name = "lblOption"
        Me.lblOption.Size = New System.Drawing.Size(129, 13)
        Me.lblOption.TabIndex = 152
        Me.lblOption.Text = "--"
        Me.Panel13.BackColor = System.Drawing.Color.DimGray
        Me.Panel13.Location = New System.Drawing.Point(-151, 183)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1091, 1)
        Me.Panel13.TabIndex = 151
        Me.lblSecondFloor.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondFloor.Location = New System.Drawing.Point(88, 145)
        Me.lblSecondFloor.Name = "lblSecondFloor"
        Me.lblSecondFloor.Size = New System.Drawing.Size(129, 13)
        Me.lblSecondFloor.TabIndex = 150
        Me.lblSecondFloor.Text = "--"
        Me.lblFirstFloor.Font = New System.Drawing.Font("Kruti Dev 016", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstFloor.Location = New System.Drawing.Point(88, 129)
        Me.lblFirstFloor.Name = "lblFirstFloor"
        Me.lblFirstFloor.Size = New System.Drawing.Size(129, 13)
        Me.lblFirstFloor.TabIndex = 149
        Me.lblFirstFloor.Text = "--"
        Me.Panel12.BackColor = System.Drawing.Color.DimGray
        Me.Panel12.Location = New System.Drawing.Point(-103, 161)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1091, 1)
        Me.Panel12.TabIndex = 148
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(888, 165)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(39, 16)
        Me.Label74.TabIndex = 147
        Me.Label74.Text = "00"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTotalTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTaxGross.Location = New System.Drawing.Point(841, 165)
        Me.lblTotalTaxGross.Name = "lblTotalTaxGross"
        Me.lblTotalTaxGross.Size = New System.Drawing.Size(43, 14)
        Me.lblTotalTaxGross.TabIndex = 146
        Me.lblTotalTaxGross.Text = "00"
        Me.lblTotalTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWaterTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaterTaxGross.Location = New System.Drawing.Point(728, 166)
        Me.lblWaterTaxGross.Name = "lblWaterTaxGross"
        Me.lblWaterTaxGross.Size = New System.Drawing.Size(107, 16)
        Me.lblWaterTaxGross.TabIndex = 144
        Me.lblWaterTaxGross.Text = "00"
        Me.lblWaterTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHealthTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthTaxGross.Location = New System.Drawing.Point(672, 165)
        Me.lblHealthTaxGross.Name = "lblHealthTaxGross"
        Me.lblHealthTaxGross.Size = New System.Drawing.Size(48, 16)
        Me.lblHealthTaxGross.TabIndex = 143
        Me.lblHealthTaxGross.Text = "00"
        Me.lblHealthTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblElectricityTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricityTaxGross.Location = New System.Drawing.Point(631, 166)
        Me.lblElectricityTaxGross.Name = "lblElectricityTaxGross"
        Me.lblElectricityTaxGross.Size = New System.Drawing.Size(35, 16)
        Me.lblElectricityTaxGross.TabIndex = 142
        Me.lblElectricityTaxGross.Text = "00"
        Me.lblElectricityTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblGruhAndBhumiTaxGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGruhAndBhumiTaxGross.Location = New System.Drawing.Point(550, 166)
        Me.lblGruhAndBhumiTaxGross.Name = "lblGruhAndBhumiTaxGross"
        Me.lblGruhAndBhumiTaxGross.Size = New System.Drawing.Size(72, 16)
        Me.lblGruhAndBhumiTaxGross.TabIndex = 141
        Me.lblGruhAndBhumiTaxGross.Text = "00"
        Me.lblGruhAndBhumiTaxGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstructionAreaGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaGross.Location = New System.Drawing.Point(298, 165)
        Me.lblConstructionAreaGross.Name = "lblConstructionAreaGross"
        Me.lblConstructionAreaGross.Size = New System.Drawing.Size(62, 16)
        Me.lblConstructionAreaGross.TabIndex = 140
        Me.lblConstructionAreaGross.Text = "00"
        Me.lblConstructionAreaGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTotalPlotAreaGross.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPlotAreaGross.Location = New System.Drawing.Point(224, 165)
        Me.lblTotalPlotAreaGross.Name = "lblTotalPlotAreaGross"
        Me.lblTotalPlotAreaGross.Size = New System.Drawing.Size(62, 16)
        Me.lblTotalPlotAreaGross.TabIndex = 139
        Me.lblTotalPlotAreaGross.Text = "00"
        Me.lblTotalPlotAreaGross.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label156.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(890, 113)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(31, 13)
        Me.Label156.TabIndex = 138
        Me.Label156.Text = "0.00"
        Me.Label157.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(890, 95)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(31, 13)
        Me.Label157.TabIndex = 137
        Me.Label157.Text = "0.00"
        Me.Label158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(890, 75)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(31, 13)
        Me.Label158.TabIndex = 136
        Me.Label158.Text = "0.00"
        Me.lblTotalTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTax3.Location = New System.Drawing.Point(842, 113)
        Me.lblTotalTax3.Name = "lblTotalTax3"
        Me.lblTotalTax3.Size = New System.Drawing.Size(42, 13)
        Me.lblTotalTax3.TabIndex = 135
        Me.lblTotalTax3.Text = "0.00"
        Me.lblTotalTax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTotalTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTax2.Location = New System.Drawing.Point(842, 95)
        Me.lblTotalTax2.Name = "lblTotalTax2"
        Me.lblTotalTax2.Size = New System.Drawing.Size(42, 13)
        Me.lblTotalTax2.TabIndex = 134
        Me.lblTotalTax2.Text = "0.00"
        Me.lblTotalTax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTotalTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTax1.Location = New System.Drawing.Point(842, 75)
        Me.lblTotalTax1.Name = "lblTotalTax1"
        Me.lblTotalTax1.Size = New System.Drawing.Size(42, 13)
        Me.lblTotalTax1.TabIndex = 133
        Me.lblTotalTax1.Text = "0.00"
        Me.lblTotalTax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSpecialWaterTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecialWaterTax3.Location = New System.Drawing.Point(787, 113)
        Me.lblSpecialWaterTax3.Name = "lblSpecialWaterTax3"
        Me.lblSpecialWaterTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblSpecialWaterTax3.TabIndex = 132
        Me.lblSpecialWaterTax3.Text = "0.00"
        Me.lblSpecialWaterTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecialWaterTax2.Location = New System.Drawing.Point(787, 95)
        Me.lblSpecialWaterTax2.Name = "lblSpecialWaterTax2"
        Me.lblSpecialWaterTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblSpecialWaterTax2.TabIndex = 131
        Me.lblSpecialWaterTax2.Text = "0.00"
        Me.lblSpecialWaterTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecialWaterTax1.Location = New System.Drawing.Point(787, 75)
        Me.lblSpecialWaterTax1.Name = "lblSpecialWaterTax1"
        Me.lblSpecialWaterTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblSpecialWaterTax1.TabIndex = 130
        Me.lblSpecialWaterTax1.Text = "0.00"
        Me.lblNormalWaterTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalWaterTax3.Location = New System.Drawing.Point(730, 112)
        Me.lblNormalWaterTax3.Name = "lblNormalWaterTax3"
        Me.lblNormalWaterTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblNormalWaterTax3.TabIndex = 129
        Me.lblNormalWaterTax3.Text = "0.00"
        Me.lblNormalWaterTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalWaterTax2.Location = New System.Drawing.Point(730, 94)
        Me.lblNormalWaterTax2.Name = "lblNormalWaterTax2"
        Me.lblNormalWaterTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblNormalWaterTax2.TabIndex = 128
        Me.lblNormalWaterTax2.Text = "0.00"
        Me.lblNormalWaterTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalWaterTax1.Location = New System.Drawing.Point(730, 74)
        Me.lblNormalWaterTax1.Name = "lblNormalWaterTax1"
        Me.lblNormalWaterTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblNormalWaterTax1.TabIndex = 127
        Me.lblNormalWaterTax1.Text = "0.00"
        Me.lblHealthTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthTax3.Location = New System.Drawing.Point(678, 113)
        Me.lblHealthTax3.Name = "lblHealthTax3"
        Me.lblHealthTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblHealthTax3.TabIndex = 126
        Me.lblHealthTax3.Text = "0.00"
        Me.lblHealthTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthTax2.Location = New System.Drawing.Point(678, 95)
        Me.lblHealthTax2.Name = "lblHealthTax2"
        Me.lblHealthTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblHealthTax2.TabIndex = 125
        Me.lblHealthTax2.Text = "0.00"
        Me.lblHealthTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealthTax1.Location = New System.Drawing.Point(678, 75)
        Me.lblHealthTax1.Name = "lblHealthTax1"
        Me.lblHealthTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblHealthTax1.TabIndex = 124
        Me.lblHealthTax1.Text = "0.00"
        Me.lblElectricTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricTax3.Location = New System.Drawing.Point(632, 112)
        Me.lblElectricTax3.Name = "lblElectricTax3"
        Me.lblElectricTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblElectricTax3.TabIndex = 123
        Me.lblElectricTax3.Text = "0.00"
        Me.lblElectricTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricTax2.Location = New System.Drawing.Point(632, 94)
        Me.lblElectricTax2.Name = "lblElectricTax2"
        Me.lblElectricTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblElectricTax2.TabIndex = 122
        Me.lblElectricTax2.Text = "0.00"
        Me.lblElectricTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectricTax1.Location = New System.Drawing.Point(632, 74)
        Me.lblElectricTax1.Name = "lblElectricTax1"
        Me.lblElectricTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblElectricTax1.TabIndex = 121
        Me.lblElectricTax1.Text = "0.00"
        Me.lblBhumiTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax3.Location = New System.Drawing.Point(591, 113)
        Me.lblBhumiTax3.Name = "lblBhumiTax3"
        Me.lblBhumiTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax3.TabIndex = 120
        Me.lblBhumiTax3.Text = "0.00"
        Me.lblBhumiTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax2.Location = New System.Drawing.Point(591, 95)
        Me.lblBhumiTax2.Name = "lblBhumiTax2"
        Me.lblBhumiTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax2.TabIndex = 119
        Me.lblBhumiTax2.Text = "0.00"
        Me.lblBhumiTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhumiTax1.Location = New System.Drawing.Point(591, 75)
        Me.lblBhumiTax1.Name = "lblBhumiTax1"
        Me.lblBhumiTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblBhumiTax1.TabIndex = 118
        Me.lblBhumiTax1.Text = "0.00"
        Me.lblHomeTax3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax3.Location = New System.Drawing.Point(552, 114)
        Me.lblHomeTax3.Name = "lblHomeTax3"
        Me.lblHomeTax3.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax3.TabIndex = 117
        Me.lblHomeTax3.Text = "0.00"
        Me.lblHomeTax2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax2.Location = New System.Drawing.Point(552, 96)
        Me.lblHomeTax2.Name = "lblHomeTax2"
        Me.lblHomeTax2.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax2.TabIndex = 116
        Me.lblHomeTax2.Text = "0.00"
        Me.lblHomeTax1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeTax1.Location = New System.Drawing.Point(552, 76)
        Me.lblHomeTax1.Name = "lblHomeTax1"
        Me.lblHomeTax1.Size = New System.Drawing.Size(31, 13)
        Me.lblHomeTax1.TabIndex = 115
        Me.lblHomeTax1.Text = "0.00"
        Me.lblEmptyPlotSQFTRate3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotSQFTRate3.Location = New System.Drawing.Point(488, 113)
        Me.lblEmptyPlotSQFTRate3.Name = "lblEmptyPlotSQFTRate3"
        Me.lblEmptyPlotSQFTRate3.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotSQFTRate3.TabIndex = 114
        Me.lblEmptyPlotSQFTRate3.Text = "0.00"
        Me.lblEmptyPlotSQFTRate3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotSQFTRate3.Visible = False
        Me.lblEmptyPlotSQFTRate2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotSQFTRate2.Location = New System.Drawing.Point(488, 95)
        Me.lblEmptyPlotSQFTRate2.Name = "lblEmptyPlotSQFTRate2"
        Me.lblEmptyPlotSQFTRate2.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotSQFTRate2.TabIndex = 113
        Me.lblEmptyPlotSQFTRate2.Text = "0.00"
        Me.lblEmptyPlotSQFTRate2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotSQFTRate2.Visible = False
        Me.lblEmptyPlotSQFTRate1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotSQFTRate1.Location = New System.Drawing.Point(488, 75)
        Me.lblEmptyPlotSQFTRate1.Name = "lblEmptyPlotSQFTRate1"
        Me.lblEmptyPlotSQFTRate1.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotSQFTRate1.TabIndex = 112
        Me.lblEmptyPlotSQFTRate1.Text = "0.00"
        Me.lblEmptyPlotSQFTRate1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotAreaSQFT3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotAreaSQFT3.Location = New System.Drawing.Point(426, 113)
        Me.lblEmptyPlotAreaSQFT3.Name = "lblEmptyPlotAreaSQFT3"
        Me.lblEmptyPlotAreaSQFT3.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotAreaSQFT3.TabIndex = 111
        Me.lblEmptyPlotAreaSQFT3.Text = "0.00"
        Me.lblEmptyPlotAreaSQFT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotAreaSQFT3.Visible = False
        Me.lblEmptyPlotAreaSQFT2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotAreaSQFT2.Location = New System.Drawing.Point(426, 95)
        Me.lblEmptyPlotAreaSQFT2.Name = "lblEmptyPlotAreaSQFT2"
        Me.lblEmptyPlotAreaSQFT2.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotAreaSQFT2.TabIndex = 110
        Me.lblEmptyPlotAreaSQFT2.Text = "0.00"
        Me.lblEmptyPlotAreaSQFT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEmptyPlotAreaSQFT2.Visible = False
        Me.lblEmptyPlotAreaSQFT1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmptyPlotAreaSQFT1.Location = New System.Drawing.Point(426, 75)
        Me.lblEmptyPlotAreaSQFT1.Name = "lblEmptyPlotAreaSQFT1"
        Me.lblEmptyPlotAreaSQFT1.Size = New System.Drawing.Size(54, 13)
        Me.lblEmptyPlotAreaSQFT1.TabIndex = 109
        Me.lblEmptyPlotAreaSQFT1.Text = "0.00"
        Me.lblEmptyPlotAreaSQFT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstructionAreaSQFTRate3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate3.Location = New System.Drawing.Point(366, 113)
        Me.lblConstructionAreaSQFTRate3.Name = "lblConstructionAreaSQFTRate3"
        Me.lblConstructionAreaSQFTRate3.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate3.TabIndex = 108
        Me.lblConstructionAreaSQFTRate3.Text = "0.00"
        Me.lblConstructionAreaSQFTRate3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstructionAreaSQFTRate2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate2.Location = New System.Drawing.Point(366, 94)
        Me.lblConstructionAreaSQFTRate2.Name = "lblConstructionAreaSQFTRate2"
        Me.lblConstructionAreaSQFTRate2.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate2.TabIndex = 107
        Me.lblConstructionAreaSQFTRate2.Text = "0.00"
        Me.lblConstructionAreaSQFTRate2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstructionAreaSQFTRate1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSQFTRate1.Location = New System.Drawing.Point(366, 75)
        Me.lblConstructionAreaSQFTRate1.Name = "lblConstructionAreaSQFTRate1"
        Me.lblConstructionAreaSQFTRate1.Size = New System.Drawing.Size(54, 13)
        Me.lblConstructionAreaSQFTRate1.TabIndex = 106
        Me.lblConstructionAreaSQFTRate1.Text = "0.00"
        Me.lblConstructionAreaSQFTRate1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConstructionAreaSideB3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB3.Location = New System.Drawing.Point(331, 114)
        Me.lblConstructionAreaSideB3.Name = "lblConstructionAreaSideB3"
        Me.lblConstructionAreaSideB3.Size = New System.Drawing.Size(31, 13)
        Me.lblConstructionAreaSideB3.TabIndex = 105
        Me.lblConstructionAreaSideB3.Text = "00"
        Me.lblConstructionAreaSideA3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideA3.Location = New System.Drawing.Point(294, 113)
        Me.lblConstructionAreaSideA3.Name = "lblConstructionAreaSideA3"
        Me.lblConstructionAreaSideA3.Size = New System.Drawing.Size(30, 13)
        Me.lblConstructionAreaSideA3.TabIndex = 104
        Me.lblConstructionAreaSideA3.Text = "00"
        Me.lblConstructionAreaSideB2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionAreaSideB2.Location = New System.Drawing.Point(331, 95)
        Me.lblConstructionAreaSideB2.Name = "lblConstructionAreaSideB2"
        Me.lblConstructionAreaSideB2.Size = New System.Drawing.Size(31, 13)
        Me.lblConstructionAreaSideB2.TabIndex = 103
        Me.lblConstructionAreaSideB2.Text = "00"
        Me.lblConstructionAreaSideA2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
