Partial Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmApplicationFormNew))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPage1.Size = New System.Drawing.Size(842, 664)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = ":: Data Entry ::"
        Me.tbImages.BackColor = System.Drawing.Color.Transparent
        Me.tbImages.BackgroundImage = My.Resources.Resources.bg6
        Me.tbImages.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tbImages.Controls.Add(Me.TableLayoutPanel1)
        Me.tbImages.Controls.Add(Me.Label163)
        Me.tbImages.ForeColor = System.Drawing.Color.Black
        Me.tbImages.Location = New System.Drawing.Point(4, 22)
        Me.tbImages.Name = "tbImages"
        Me.tbImages.Size = New System.Drawing.Size(842, 664)
        Me.tbImages.TabIndex = 2
        Me.tbImages.Text = "Images"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label164, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label165, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 36)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.767123!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 91.23288!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(842, 403)
        Me.TableLayoutPanel1.TabIndex = 129
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.30303!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.69697!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.PbAutoCad, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.btnBrowseCadImage, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblFileNameCad, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(424, 36)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 247.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(414, 326)
        Me.TableLayoutPanel3.TabIndex = 171
        '
        'PbAutoCad
        '
        Me.PbAutoCad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbAutoCad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PbAutoCad.Location = New System.Drawing.Point(96, 28)
        Me.PbAutoCad.Name = "PbAutoCad"
        Me.PbAutoCad.Size = New System.Drawing.Size(207, 241)
        Me.PbAutoCad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbAutoCad.TabIndex = 171
        Me.PbAutoCad.TabStop = False
        '
        'btnBrowseCadImage
        '
        Me.btnBrowseCadImage.BackColor = System.Drawing.Color.GhostWhite
        Me.btnBrowseCadImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBrowseCadImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseCadImage.Location = New System.Drawing.Point(96, 275)
        Me.btnBrowseCadImage.Name = "btnBrowseCadImage"
        Me.btnBrowseCadImage.Size = New System.Drawing.Size(207, 48)
        Me.btnBrowseCadImage.TabIndex = 168
        Me.btnBrowseCadImage.Text = "...."
        Me.btnBrowseCadImage.UseVisualStyleBackColor = False
        '
        'lblFileNameCad
        '
        Me.lblFileNameCad.Location = New System.Drawing.Point(309, 0)
        Me.lblFileNameCad.Name = "lblFileNameCad"
        Me.lblFileNameCad.Size = New System.Drawing.Size(51, 13)
        Me.lblFileNameCad.TabIndex = 172
        Me.lblFileNameCad.Visible = False
        '
        'Label164
        '
        Me.Label164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label164.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Navy
        Me.Label164.Location = New System.Drawing.Point(4, 1)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(413, 31)
        Me.Label164.TabIndex = 165
        Me.Label164.Text = "मा. धारक फोटो"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label165.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Navy
        Me.Label165.Location = New System.Drawing.Point(424, 1)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(414, 31)
        Me.Label165.TabIndex = 167
        Me.Label165.Text = "मालमत्तेचा नकाशा / फोटो "
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.30303!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.69697!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.pbImage, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnBrowseImage, 1, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 36)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 247.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(413, 326)
        Me.TableLayoutPanel2.TabIndex = 170
        '
        'pbImage
        '
        Me.pbImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbImage.Location = New System.Drawing.Point(95, 28)
        Me.pbImage.Name = "pbImage"
        Me.pbImage.Size = New System.Drawing.Size(207, 241)
        Me.pbImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbImage.TabIndex = 171
        Me.pbImage.TabStop = False
        '
        'btnBrowseImage
        '
        Me.btnBrowseImage.BackColor = System.Drawing.Color.GhostWhite
        Me.btnBrowseImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBrowseImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseImage.Location = New System.Drawing.Point(95, 275)
        Me.btnBrowseImage.Name = "btnBrowseImage"
        Me.btnBrowseImage.Size = New System.Drawing.Size(207, 48)
        Me.btnBrowseImage.TabIndex = 168
        Me.btnBrowseImage.Text = "...."
        Me.btnBrowseImage.UseVisualStyleBackColor = False
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label163.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label163.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Location = New System.Drawing.Point(0, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(842, 36)
        Me.Label163.TabIndex = 128
        Me.Label163.Text = "नमुना ८ सोबत असणारे फोटो"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.Label150)
        Me.TabPage2.Controls.Add(Me.Label149)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(842, 664)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = ":: Preview ::"
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label150.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(2, 386)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(836, 24)
        Me.Label150.TabIndex = 92
        Me.Label150.Text = "सोबत काही दस्त जोडव्याची असल्यास या ठिकाणी जोडावी"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label149.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label149.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(3, 3)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(836, 24)
        Me.Label149.TabIndex = 91
        Me.Label149.Text = "नमुना ८ प्रिव्हीव"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.lblConstAreaWoMajla)
        Me.Panel6.Controls.Add(Me.Label122)
        Me.Panel6.Controls.Add(Me.Panel30)
        Me.Panel6.Controls.Add(Me.lblPanipattiTotalSpecial)
        Me.Panel6.Controls.Add(Me.Label160)
        Me.Panel6.Controls.Add(Me.lblPaniPattiSpecial)
        Me.Panel6.Controls.Add(Me.Panel19)
        Me.Panel6.Controls.Add(Me.Label151)
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Controls.Add(Me.Panel85)
        Me.Panel6.Controls.Add(Me.lblToiletTotal)
        Me.Panel6.Controls.Add(Me.Label143)
        Me.Panel6.Controls.Add(Me.lblToilet)
        Me.Panel6.Controls.Add(Me.Label145)
        Me.Panel6.Controls.Add(Me.Panel84)
        Me.Panel6.Controls.Add(Me.lblSafaiKarTotal)
        Me.Panel6.Controls.Add(Me.Label139)
        Me.Panel6.Controls.Add(Me.lblSafaiKar)
        Me.Panel6.Controls.Add(Me.Label141)
        Me.Panel6.Controls.Add(Me.btnUpdateImg1)
        Me.Panel6.Controls.Add(Me.btnAddRow1)
        Me.Panel6.Controls.Add(Me.pnlImg)
        Me.Panel6.Controls.Add(Me.btnAddRow)
        Me.Panel6.Controls.Add(Me.btnUpdateImages)
        Me.Panel6.Controls.Add(Me.dg1)
        Me.Panel6.Controls.Add(Me.lblTotalTotal)
        Me.Panel6.Controls.Add(Me.Panel45)
        Me.Panel6.Controls.Add(Me.Label123)
        Me.Panel6.Controls.Add(Me.lblTotal)
        Me.Panel6.Controls.Add(Me.Label125)
        Me.Panel6.Controls.Add(Me.lblPanipattiTotal)
        Me.Panel6.Controls.Add(Me.Panel44)
        Me.Panel6.Controls.Add(Me.Label120)
        Me.Panel6.Controls.Add(Me.lblPaniPatti)
        Me.Panel6.Controls.Add(Me.lblArogyakarTotal)
        Me.Panel6.Controls.Add(Me.Panel43)
        Me.Panel6.Controls.Add(Me.Label93)
        Me.Panel6.Controls.Add(Me.lblArogyakar)
        Me.Panel6.Controls.Add(Me.Label119)
        Me.Panel6.Controls.Add(Me.Panel42)
        Me.Panel6.Controls.Add(Me.Label76)
        Me.Panel6.Controls.Add(Me.lblDiwabatti)
        Me.Panel6.Controls.Add(Me.lblDiwabattiTotal)
        Me.Panel6.Controls.Add(Me.Label118)
        Me.Panel6.Controls.Add(Me.Panel41)
        Me.Panel6.Controls.Add(Me.Label75)
        Me.Panel6.Controls.Add(Me.lblGharpatti)
        Me.Panel6.Controls.Add(Me.lblGhgarpattiTotal)
        Me.Panel6.Controls.Add(Me.Label116)
        Me.Panel6.Controls.Add(Me.Label115)
        Me.Panel6.Controls.Add(Me.lblKarachaDar)
        Me.Panel6.Controls.Add(Me.lblKaracheDarTotal)
        Me.Panel6.Controls.Add(Me.Label109)
        Me.Panel6.Controls.Add(Me.Panel40)
        Me.Panel6.Controls.Add(Me.Panel39)
        Me.Panel6.Controls.Add(Me.Panel38)
        Me.Panel6.Controls.Add(Me.Panel37)
        Me.Panel6.Controls.Add(Me.Panel36)
        Me.Panel6.Controls.Add(Me.lblBhandwaliMulya)
        Me.Panel6.Controls.Add(Me.lblBhandwaliMulyTotal)
        Me.Panel6.Controls.Add(Me.Label89)
        Me.Panel6.Controls.Add(Me.Panel35)
        Me.Panel6.Controls.Add(Me.Label91)
        Me.Panel6.Controls.Add(Me.lblBuildingBharank)
        Me.Panel6.Controls.Add(Me.lblGhasaraRate)
        Me.Panel6.Controls.Add(Me.lblConstructionRateSqFT)
        Me.Panel6.Controls.Add(Me.lblBuildingRateSqFT)
        Me.Panel6.Controls.Add(Me.lblJaminSqFT)
        Me.Panel6.Controls.Add(Me.lblAreaSqFT)
        Me.Panel6.Controls.Add(Me.lblConstructionYear)
        Me.Panel6.Controls.Add(Me.lblMalmattaVarnan)
        Me.Panel6.Controls.Add(Me.lblBhogwatdarName)
        Me.Panel6.Controls.Add(Me.lblOwnerName)
        Me.Panel6.Controls.Add(Me.lblPropertyNo)
        Me.Panel6.Controls.Add(Me.lblCitySurvey)
        Me.Panel6.Controls.Add(Me.lblRoadName)
        Me.Panel6.Controls.Add(Me.lblsrno)
        Me.Panel6.Controls.Add(Me.lblConstructionTotal)
        Me.Panel6.Controls.Add(Me.lblImaratTotal)
        Me.Panel6.Controls.Add(Me.lblJaminTotal)
        Me.Panel6.Controls.Add(Me.Panel34)
        Me.Panel6.Controls.Add(Me.Label70)
        Me.Panel6.Controls.Add(Me.lblConstructionRateSqMeter)
        Me.Panel6.Controls.Add(Me.lblBuildingRateSqMeter)
        Me.Panel6.Controls.Add(Me.lblJaminSqMeter)
        Me.Panel6.Controls.Add(Me.lblAreaSqMeterTotal)
        Me.Panel6.Controls.Add(Me.Panel33)
        Me.Panel6.Controls.Add(Me.Panel32)
        Me.Panel6.Controls.Add(Me.Label69)
        Me.Panel6.Controls.Add(Me.Label68)
        Me.Panel6.Controls.Add(Me.Label67)
        Me.Panel6.Controls.Add(Me.Label66)
        Me.Panel6.Controls.Add(Me.Label65)
        Me.Panel6.Controls.Add(Me.Label64)
        Me.Panel6.Controls.Add(Me.Label63)
        Me.Panel6.Controls.Add(Me.Label62)
        Me.Panel6.Controls.Add(Me.Label61)
        Me.Panel6.Controls.Add(Me.Label60)
        Me.Panel6.Controls.Add(Me.Label59)
        Me.Panel6.Controls.Add(Me.Label58)
        Me.Panel6.Controls.Add(Me.Label57)
        Me.Panel6.Controls.Add(Me.Label56)
        Me.Panel6.Controls.Add(Me.Label55)
        Me.Panel6.Controls.Add(Me.Label54)
        Me.Panel6.Controls.Add(Me.Label53)
        Me.Panel6.Controls.Add(Me.Panel29)
        Me.Panel6.Controls.Add(Me.Panel28)
        Me.Panel6.Controls.Add(Me.Label52)
        Me.Panel6.Controls.Add(Me.Label51)
        Me.Panel6.Controls.Add(Me.Label49)
        Me.Panel6.Controls.Add(Me.Panel27)
        Me.Panel6.Controls.Add(Me.Panel26)
        Me.Panel6.Controls.Add(Me.Panel25)
        Me.Panel6.Controls.Add(Me.Label48)
        Me.Panel6.Controls.Add(Me.Panel22)
        Me.Panel6.Controls.Add(Me.Panel24)
        Me.Panel6.Controls.Add(Me.Label47)
        Me.Panel6.Controls.Add(Me.Label46)
        Me.Panel6.Controls.Add(Me.Panel17)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Panel16)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Controls.Add(Me.Panel11)
        Me.Panel6.Controls.Add(Me.Label39)
        Me.Panel6.Controls.Add(Me.Panel10)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label127)
        Me.Panel6.Controls.Add(Me.Label137)
        Me.Panel6.Location = New System.Drawing.Point(0, 29)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(842, 592)
        Me.Panel6.TabIndex = 90
        '
        'lblConstAreaWoMajla
        '
        Me.lblConstAreaWoMajla.AutoSize = True
        Me.lblConstAreaWoMajla.Location = New System.Drawing.Point(728, 276)
        Me.lblConstAreaWoMajla.Name = "lblConstAreaWoMajla"
        Me.lblConstAreaWoMajla.Size = New System.Drawing.Size(48, 16)
        Me.lblConstAreaWoMajla.TabIndex = 168
        Me.lblConstAreaWoMajla.Text = "Label163"
        Me.lblConstAreaWoMajla.Visible = False
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(431, 250)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(120, 15)
        Me.Label122.TabIndex = 128
        Me.Label122.Text = "20"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.DimGray
        Me.Panel30.Location = New System.Drawing.Point(551, 200)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(1, 153)
        Me.Panel30.TabIndex = 167
        '
        'lblPanipattiTotalSpecial
        '
        Me.lblPanipattiTotalSpecial.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPanipattiTotalSpecial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanipattiTotalSpecial.Location = New System.Drawing.Point(491, 335)
        Me.lblPanipattiTotalSpecial.Name = "lblPanipattiTotalSpecial"
        Me.lblPanipattiTotalSpecial.Size = New System.Drawing.Size(60, 18)
        Me.lblPanipattiTotalSpecial.TabIndex = 166
        Me.lblPanipattiTotalSpecial.Text = "0"
        Me.lblPanipattiTotalSpecial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.Indigo
        Me.Label160.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(492, 200)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(59, 45)
        Me.Label160.TabIndex = 165
        Me.Label160.Text = "वि.पाणी कर"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPaniPattiSpecial
        '
        Me.lblPaniPattiSpecial.BackColor = System.Drawing.Color.Transparent
        Me.lblPaniPattiSpecial.Location = New System.Drawing.Point(492, 267)
        Me.lblPaniPattiSpecial.Name = "lblPaniPattiSpecial"
        Me.lblPaniPattiSpecial.Size = New System.Drawing.Size(58, 66)
        Me.lblPaniPattiSpecial.TabIndex = 164
        Me.lblPaniPattiSpecial.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.DimGray
        Me.Panel19.Location = New System.Drawing.Point(47, 199)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1, 156)
        Me.Panel19.TabIndex = 162
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(48, 335)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(97, 18)
        Me.Label151.TabIndex = 161
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DimGray
        Me.Panel5.Location = New System.Drawing.Point(145, 197)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 156)
        Me.Panel5.TabIndex = 160
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.DimGray
        Me.Panel85.Location = New System.Drawing.Point(657, 198)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(1, 156)
        Me.Panel85.TabIndex = 158
        '
        'lblToiletTotal
        '
        Me.lblToiletTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblToiletTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToiletTotal.Location = New System.Drawing.Point(606, 335)
        Me.lblToiletTotal.Name = "lblToiletTotal"
        Me.lblToiletTotal.Size = New System.Drawing.Size(50, 18)
        Me.lblToiletTotal.TabIndex = 157
        Me.lblToiletTotal.Text = "0"
        Me.lblToiletTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Indigo
        Me.Label143.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(607, 201)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(50, 45)
        Me.Label143.TabIndex = 156
        Me.Label143.Text = "शौच्चालय कर"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblToilet
        '
        Me.lblToilet.BackColor = System.Drawing.Color.Transparent
        Me.lblToilet.Location = New System.Drawing.Point(607, 268)
        Me.lblToilet.Name = "lblToilet"
        Me.lblToilet.Size = New System.Drawing.Size(50, 66)
        Me.lblToilet.TabIndex = 155
        Me.lblToilet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(607, 252)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(50, 11)
        Me.Label145.TabIndex = 154
        Me.Label145.Text = "22"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.DimGray
        Me.Panel84.Location = New System.Drawing.Point(604, 197)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(1, 156)
        Me.Panel84.TabIndex = 153
        '
        'lblSafaiKarTotal
        '
        Me.lblSafaiKarTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSafaiKarTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSafaiKarTotal.Location = New System.Drawing.Point(553, 335)
        Me.lblSafaiKarTotal.Name = "lblSafaiKarTotal"
        Me.lblSafaiKarTotal.Size = New System.Drawing.Size(50, 18)
        Me.lblSafaiKarTotal.TabIndex = 152
        Me.lblSafaiKarTotal.Text = "0"
        Me.lblSafaiKarTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Indigo
        Me.Label139.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Location = New System.Drawing.Point(553, 201)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(50, 45)
        Me.Label139.TabIndex = 151
        Me.Label139.Text = "सफाई कर"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSafaiKar
        '
        Me.lblSafaiKar.BackColor = System.Drawing.Color.Transparent
        Me.lblSafaiKar.Location = New System.Drawing.Point(553, 268)
        Me.lblSafaiKar.Name = "lblSafaiKar"
        Me.lblSafaiKar.Size = New System.Drawing.Size(50, 66)
        Me.lblSafaiKar.TabIndex = 150
        Me.lblSafaiKar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(553, 252)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(50, 11)
        Me.Label141.TabIndex = 149
        Me.Label141.Text = "21"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUpdateImg1
        '
        Me.btnUpdateImg1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateImg1.Image = CType(resources.GetObject("btnUpdateImg1.Image"), System.Drawing.Image)
        Me.btnUpdateImg1.Location = New System.Drawing.Point(724, 446)
        Me.btnUpdateImg1.Name = "btnUpdateImg1"
        Me.btnUpdateImg1.Size = New System.Drawing.Size(104, 29)
        Me.btnUpdateImg1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnUpdateImg1.TabIndex = 148
        Me.btnUpdateImg1.TabStop = False
        '
        'btnAddRow1
        '
        Me.btnAddRow1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddRow1.Image = CType(resources.GetObject("btnAddRow1.Image"), System.Drawing.Image)
        Me.btnAddRow1.Location = New System.Drawing.Point(724, 409)
        Me.btnAddRow1.Name = "btnAddRow1"
        Me.btnAddRow1.Size = New System.Drawing.Size(104, 29)
        Me.btnAddRow1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnAddRow1.TabIndex = 147
        Me.btnAddRow1.TabStop = False
        '
        'pnlImg
        '
        Me.pnlImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlImg.Controls.Add(Me.PictureBox1)
        Me.pnlImg.Controls.Add(Me.Label132)
        Me.pnlImg.Location = New System.Drawing.Point(6, 498)
        Me.pnlImg.Name = "pnlImg"
        Me.pnlImg.Size = New System.Drawing.Size(126, 76)
        Me.pnlImg.TabIndex = 23
        Me.pnlImg.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(124, 74)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.ForeColor = System.Drawing.Color.Navy
        Me.Label132.Location = New System.Drawing.Point(174, 318)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(34, 16)
        Me.Label132.TabIndex = 4
        Me.Label132.Text = "Close"
        '
        'btnAddRow
        '
        Me.btnAddRow.Location = New System.Drawing.Point(646, 481)
        Me.btnAddRow.Name = "btnAddRow"
        Me.btnAddRow.Size = New System.Drawing.Size(75, 23)
        Me.btnAddRow.TabIndex = 144
        Me.btnAddRow.Text = "Add Row"
        Me.btnAddRow.UseVisualStyleBackColor = True
        Me.btnAddRow.Visible = False
        '
        'btnUpdateImages
        '
        Me.btnUpdateImages.Location = New System.Drawing.Point(724, 481)
        Me.btnUpdateImages.Name = "btnUpdateImages"
        Me.btnUpdateImages.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateImages.TabIndex = 143
        Me.btnUpdateImages.Text = "Update IMG"
        Me.btnUpdateImages.UseVisualStyleBackColor = True
        Me.btnUpdateImages.Visible = False
        '
        'dg1
        '
        Me.dg1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dg1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dg1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDel, Me.colDName, Me.ColPAth, Me.btnBw})
        Me.dg1.EnableHeadersVisualStyles = False
        Me.dg1.GridColor = System.Drawing.Color.Black
        Me.dg1.Location = New System.Drawing.Point(1, 379)
        Me.dg1.Name = "dg1"
        Me.dg1.RowHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.dg1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(714, 113)
        Me.dg1.TabIndex = 142
        '
        'colDel
        '
        Me.colDel.FillWeight = 30.0!
        Me.colDel.HeaderText = "X"
        Me.colDel.Name = "colDel"
        '
        'colDName
        '
        Me.colDName.HeaderText = "दस्त नाव"
        Me.colDName.Name = "colDName"
        Me.colDName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colDName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColPAth
        '
        Me.ColPAth.HeaderText = "दस्त पाथ"
        Me.ColPAth.Name = "ColPAth"
        Me.ColPAth.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColPAth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'btnBw
        '
        Me.btnBw.HeaderText = ""
        Me.btnBw.Name = "btnBw"
        Me.btnBw.Text = "..."
        '
        'lblTotalTotal
        '
        Me.lblTotalTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTotalTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTotal.Location = New System.Drawing.Point(658, 335)
        Me.lblTotalTotal.Name = "lblTotalTotal"
        Me.lblTotalTotal.Size = New System.Drawing.Size(67, 17)
        Me.lblTotalTotal.TabIndex = 137
        Me.lblTotalTotal.Text = "0"
        Me.lblTotalTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.DimGray
        Me.Panel45.Location = New System.Drawing.Point(726, 197)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(1, 155)
        Me.Panel45.TabIndex = 136
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Indigo
        Me.Label123.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(660, 200)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(63, 45)
        Me.Label123.TabIndex = 135
        Me.Label123.Text = "एकूण"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Location = New System.Drawing.Point(660, 267)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(63, 66)
        Me.lblTotal.TabIndex = 134
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(660, 252)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(63, 11)
        Me.Label125.TabIndex = 133
        Me.Label125.Text = "23"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPanipattiTotal
        '
        Me.lblPanipattiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPanipattiTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanipattiTotal.Location = New System.Drawing.Point(431, 335)
        Me.lblPanipattiTotal.Name = "lblPanipattiTotal"
        Me.lblPanipattiTotal.Size = New System.Drawing.Size(58, 18)
        Me.lblPanipattiTotal.TabIndex = 132
        Me.lblPanipattiTotal.Text = "0"
        Me.lblPanipattiTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.DimGray
        Me.Panel44.Location = New System.Drawing.Point(489, 200)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(1, 153)
        Me.Panel44.TabIndex = 131
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Indigo
        Me.Label120.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(431, 200)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(57, 45)
        Me.Label120.TabIndex = 130
        Me.Label120.Text = "सा. पाणी कर"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPaniPatti
        '
        Me.lblPaniPatti.BackColor = System.Drawing.Color.Transparent
        Me.lblPaniPatti.Location = New System.Drawing.Point(432, 267)
        Me.lblPaniPatti.Name = "lblPaniPatti"
        Me.lblPaniPatti.Size = New System.Drawing.Size(56, 66)
        Me.lblPaniPatti.TabIndex = 129
        Me.lblPaniPatti.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblArogyakarTotal
        '
        Me.lblArogyakarTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblArogyakarTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArogyakarTotal.Location = New System.Drawing.Point(383, 335)
        Me.lblArogyakarTotal.Name = "lblArogyakarTotal"
        Me.lblArogyakarTotal.Size = New System.Drawing.Size(46, 18)
        Me.lblArogyakarTotal.TabIndex = 127
        Me.lblArogyakarTotal.Text = "0"
        Me.lblArogyakarTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.DimGray
        Me.Panel43.Location = New System.Drawing.Point(429, 198)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(1, 155)
        Me.Panel43.TabIndex = 126
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Indigo
        Me.Label93.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(385, 200)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(45, 45)
        Me.Label93.TabIndex = 125
        Me.Label93.Text = "आरोग्यकर"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArogyakar
        '
        Me.lblArogyakar.BackColor = System.Drawing.Color.Transparent
        Me.lblArogyakar.Location = New System.Drawing.Point(384, 267)
        Me.lblArogyakar.Name = "lblArogyakar"
        Me.lblArogyakar.Size = New System.Drawing.Size(45, 66)
        Me.lblArogyakar.TabIndex = 124
        Me.lblArogyakar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(385, 252)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(45, 11)
        Me.Label119.TabIndex = 123
        Me.Label119.Text = "19"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.DimGray
        Me.Panel42.Location = New System.Drawing.Point(381, 198)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(1, 155)
        Me.Panel42.TabIndex = 122
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Indigo
        Me.Label76.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(337, 201)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(42, 45)
        Me.Label76.TabIndex = 121
        Me.Label76.Text = "दिवा कर"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiwabatti
        '
        Me.lblDiwabatti.BackColor = System.Drawing.Color.Transparent
        Me.lblDiwabatti.Location = New System.Drawing.Point(338, 268)
        Me.lblDiwabatti.Name = "lblDiwabatti"
        Me.lblDiwabatti.Size = New System.Drawing.Size(42, 66)
        Me.lblDiwabatti.TabIndex = 120
        Me.lblDiwabatti.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDiwabattiTotal
        '
        Me.lblDiwabattiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDiwabattiTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiwabattiTotal.Location = New System.Drawing.Point(338, 335)
        Me.lblDiwabattiTotal.Name = "lblDiwabattiTotal"
        Me.lblDiwabattiTotal.Size = New System.Drawing.Size(43, 18)
        Me.lblDiwabattiTotal.TabIndex = 119
        Me.lblDiwabattiTotal.Text = "0"
        Me.lblDiwabattiTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(337, 252)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(42, 11)
        Me.Label118.TabIndex = 118
        Me.Label118.Text = "18"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.DimGray
        Me.Panel41.Location = New System.Drawing.Point(336, 196)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(1, 155)
        Me.Panel41.TabIndex = 117
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Indigo
        Me.Label75.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(281, 201)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(50, 48)
        Me.Label75.TabIndex = 115
        Me.Label75.Text = "घरपट्टी"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGharpatti
        '
        Me.lblGharpatti.BackColor = System.Drawing.Color.Transparent
        Me.lblGharpatti.Location = New System.Drawing.Point(278, 266)
        Me.lblGharpatti.Name = "lblGharpatti"
        Me.lblGharpatti.Size = New System.Drawing.Size(55, 66)
        Me.lblGharpatti.TabIndex = 114
        Me.lblGharpatti.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGhgarpattiTotal
        '
        Me.lblGhgarpattiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblGhgarpattiTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGhgarpattiTotal.Location = New System.Drawing.Point(278, 335)
        Me.lblGhgarpattiTotal.Name = "lblGhgarpattiTotal"
        Me.lblGhgarpattiTotal.Size = New System.Drawing.Size(58, 18)
        Me.lblGhgarpattiTotal.TabIndex = 113
        Me.lblGhgarpattiTotal.Text = "0"
        Me.lblGhgarpattiTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(281, 251)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(50, 11)
        Me.Label116.TabIndex = 112
        Me.Label116.Text = "17"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Indigo
        Me.Label115.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(218, 201)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(59, 48)
        Me.Label115.TabIndex = 111
        Me.Label115.Text = "कराचे दर (रु.पैसे)"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKarachaDar
        '
        Me.lblKarachaDar.BackColor = System.Drawing.Color.Transparent
        Me.lblKarachaDar.Location = New System.Drawing.Point(218, 268)
        Me.lblKarachaDar.Name = "lblKarachaDar"
        Me.lblKarachaDar.Size = New System.Drawing.Size(59, 86)
        Me.lblKarachaDar.TabIndex = 110
        Me.lblKarachaDar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKaracheDarTotal
        '
        Me.lblKaracheDarTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblKaracheDarTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKaracheDarTotal.Location = New System.Drawing.Point(218, 335)
        Me.lblKaracheDarTotal.Name = "lblKaracheDarTotal"
        Me.lblKaracheDarTotal.Size = New System.Drawing.Size(59, 18)
        Me.lblKaracheDarTotal.TabIndex = 109
        Me.lblKaracheDarTotal.Text = "0"
        Me.lblKaracheDarTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(218, 253)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(59, 11)
        Me.Label109.TabIndex = 108
        Me.Label109.Text = "16"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.DimGray
        Me.Panel40.Location = New System.Drawing.Point(277, 199)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(1, 155)
        Me.Panel40.TabIndex = 107
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Gray
        Me.Panel39.Location = New System.Drawing.Point(-2, 353)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(842, 1)
        Me.Panel39.TabIndex = 106
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Gray
        Me.Panel38.Location = New System.Drawing.Point(1, 334)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(725, 1)
        Me.Panel38.TabIndex = 105
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Gray
        Me.Panel37.Location = New System.Drawing.Point(1, 265)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(725, 1)
        Me.Panel37.TabIndex = 104
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Gray
        Me.Panel36.Location = New System.Drawing.Point(76, 249)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(582, 1)
        Me.Panel36.TabIndex = 103
        '
        'lblBhandwaliMulya
        '
        Me.lblBhandwaliMulya.BackColor = System.Drawing.Color.Transparent
        Me.lblBhandwaliMulya.Location = New System.Drawing.Point(146, 266)
        Me.lblBhandwaliMulya.Name = "lblBhandwaliMulya"
        Me.lblBhandwaliMulya.Size = New System.Drawing.Size(71, 66)
        Me.lblBhandwaliMulya.TabIndex = 102
        Me.lblBhandwaliMulya.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBhandwaliMulyTotal
        '
        Me.lblBhandwaliMulyTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBhandwaliMulyTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhandwaliMulyTotal.Location = New System.Drawing.Point(146, 335)
        Me.lblBhandwaliMulyTotal.Name = "lblBhandwaliMulyTotal"
        Me.lblBhandwaliMulyTotal.Size = New System.Drawing.Size(71, 18)
        Me.lblBhandwaliMulyTotal.TabIndex = 101
        Me.lblBhandwaliMulyTotal.Text = "0"
        Me.lblBhandwaliMulyTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(146, 251)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(71, 11)
        Me.Label89.TabIndex = 100
        Me.Label89.Text = "15"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.DimGray
        Me.Panel35.Location = New System.Drawing.Point(217, 197)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(1, 155)
        Me.Panel35.TabIndex = 99
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Indigo
        Me.Label91.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(146, 201)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(71, 45)
        Me.Label91.TabIndex = 98
        Me.Label91.Text = "भांडवली मूल्य (रुपये)"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBuildingBharank
        '
        Me.lblBuildingBharank.Location = New System.Drawing.Point(48, 267)
        Me.lblBuildingBharank.Name = "lblBuildingBharank"
        Me.lblBuildingBharank.Size = New System.Drawing.Size(97, 65)
        Me.lblBuildingBharank.TabIndex = 97
        Me.lblBuildingBharank.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGhasaraRate
        '
        Me.lblGhasaraRate.Location = New System.Drawing.Point(0, 267)
        Me.lblGhasaraRate.Name = "lblGhasaraRate"
        Me.lblGhasaraRate.Size = New System.Drawing.Size(47, 67)
        Me.lblGhasaraRate.TabIndex = 96
        Me.lblGhasaraRate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConstructionRateSqFT
        '
        Me.lblConstructionRateSqFT.BackColor = System.Drawing.Color.White
        Me.lblConstructionRateSqFT.Location = New System.Drawing.Point(745, 71)
        Me.lblConstructionRateSqFT.Name = "lblConstructionRateSqFT"
        Me.lblConstructionRateSqFT.Size = New System.Drawing.Size(93, 90)
        Me.lblConstructionRateSqFT.TabIndex = 95
        Me.lblConstructionRateSqFT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBuildingRateSqFT
        '
        Me.lblBuildingRateSqFT.BackColor = System.Drawing.Color.White
        Me.lblBuildingRateSqFT.Location = New System.Drawing.Point(677, 71)
        Me.lblBuildingRateSqFT.Name = "lblBuildingRateSqFT"
        Me.lblBuildingRateSqFT.Size = New System.Drawing.Size(65, 90)
        Me.lblBuildingRateSqFT.TabIndex = 94
        Me.lblBuildingRateSqFT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblJaminSqFT
        '
        Me.lblJaminSqFT.BackColor = System.Drawing.Color.White
        Me.lblJaminSqFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJaminSqFT.Location = New System.Drawing.Point(580, 71)
        Me.lblJaminSqFT.Name = "lblJaminSqFT"
        Me.lblJaminSqFT.Size = New System.Drawing.Size(94, 89)
        Me.lblJaminSqFT.TabIndex = 93
        Me.lblJaminSqFT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAreaSqFT
        '
        Me.lblAreaSqFT.BackColor = System.Drawing.Color.White
        Me.lblAreaSqFT.Location = New System.Drawing.Point(523, 71)
        Me.lblAreaSqFT.Name = "lblAreaSqFT"
        Me.lblAreaSqFT.Size = New System.Drawing.Size(53, 90)
        Me.lblAreaSqFT.TabIndex = 92
        Me.lblAreaSqFT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConstructionYear
        '
        Me.lblConstructionYear.BackColor = System.Drawing.Color.White
        Me.lblConstructionYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConstructionYear.Location = New System.Drawing.Point(467, 71)
        Me.lblConstructionYear.Name = "lblConstructionYear"
        Me.lblConstructionYear.Size = New System.Drawing.Size(53, 89)
        Me.lblConstructionYear.TabIndex = 91
        Me.lblConstructionYear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMalmattaVarnan
        '
        Me.lblMalmattaVarnan.Font = New System.Drawing.Font("Kruti Dev 010 ", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMalmattaVarnan.Location = New System.Drawing.Point(327, 72)
        Me.lblMalmattaVarnan.Name = "lblMalmattaVarnan"
        Me.lblMalmattaVarnan.Size = New System.Drawing.Size(138, 122)
        Me.lblMalmattaVarnan.TabIndex = 90
        Me.lblMalmattaVarnan.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBhogwatdarName
        '
        Me.lblBhogwatdarName.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhogwatdarName.Location = New System.Drawing.Point(258, 72)
        Me.lblBhogwatdarName.Name = "lblBhogwatdarName"
        Me.lblBhogwatdarName.Size = New System.Drawing.Size(68, 107)
        Me.lblBhogwatdarName.TabIndex = 89
        Me.lblBhogwatdarName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblOwnerName
        '
        Me.lblOwnerName.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOwnerName.Location = New System.Drawing.Point(188, 72)
        Me.lblOwnerName.Name = "lblOwnerName"
        Me.lblOwnerName.Size = New System.Drawing.Size(67, 107)
        Me.lblOwnerName.TabIndex = 88
        Me.lblOwnerName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPropertyNo
        '
        Me.lblPropertyNo.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropertyNo.Location = New System.Drawing.Point(141, 72)
        Me.lblPropertyNo.Name = "lblPropertyNo"
        Me.lblPropertyNo.Size = New System.Drawing.Size(42, 84)
        Me.lblPropertyNo.TabIndex = 87
        Me.lblPropertyNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCitySurvey
        '
        Me.lblCitySurvey.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCitySurvey.Location = New System.Drawing.Point(80, 73)
        Me.lblCitySurvey.Name = "lblCitySurvey"
        Me.lblCitySurvey.Size = New System.Drawing.Size(55, 65)
        Me.lblCitySurvey.TabIndex = 86
        Me.lblCitySurvey.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRoadName
        '
        Me.lblRoadName.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoadName.Location = New System.Drawing.Point(22, 74)
        Me.lblRoadName.Name = "lblRoadName"
        Me.lblRoadName.Size = New System.Drawing.Size(50, 63)
        Me.lblRoadName.TabIndex = 85
        Me.lblRoadName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblsrno
        '
        Me.lblsrno.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsrno.Location = New System.Drawing.Point(3, 74)
        Me.lblsrno.Name = "lblsrno"
        Me.lblsrno.Size = New System.Drawing.Size(13, 63)
        Me.lblsrno.TabIndex = 84
        Me.lblsrno.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblConstructionTotal
        '
        Me.lblConstructionTotal.Location = New System.Drawing.Point(746, 181)
        Me.lblConstructionTotal.Name = "lblConstructionTotal"
        Me.lblConstructionTotal.Size = New System.Drawing.Size(90, 14)
        Me.lblConstructionTotal.TabIndex = 83
        Me.lblConstructionTotal.Text = "0"
        Me.lblConstructionTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblImaratTotal
        '
        Me.lblImaratTotal.Location = New System.Drawing.Point(679, 181)
        Me.lblImaratTotal.Name = "lblImaratTotal"
        Me.lblImaratTotal.Size = New System.Drawing.Size(63, 14)
        Me.lblImaratTotal.TabIndex = 82
        Me.lblImaratTotal.Text = "0"
        Me.lblImaratTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJaminTotal
        '
        Me.lblJaminTotal.Location = New System.Drawing.Point(581, 181)
        Me.lblJaminTotal.Name = "lblJaminTotal"
        Me.lblJaminTotal.Size = New System.Drawing.Size(92, 14)
        Me.lblJaminTotal.TabIndex = 81
        Me.lblJaminTotal.Text = "0"
        Me.lblJaminTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Gray
        Me.Panel34.Location = New System.Drawing.Point(1, 197)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(838, 1)
        Me.Panel34.TabIndex = 80
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Kruti Dev 010 ", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
