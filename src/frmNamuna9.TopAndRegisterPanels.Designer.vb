Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNamuna9))
        Me.pnlTop.Controls.Add(Me.Label24)
        Me.pnlTop.Controls.Add(Me.Panel74)
        Me.pnlTop.Controls.Add(Me.LblShowHide)
        Me.pnlTop.Controls.Add(Me.cbDand)
        Me.pnlTop.Controls.Add(Me.Panel59)
        Me.pnlTop.Controls.Add(Me.lblSutLava)
        Me.pnlTop.Controls.Add(Me.cmbSal)
        Me.pnlTop.Controls.Add(Me.cmbVillage)
        Me.pnlTop.Controls.Add(Me.CheckBox1)
        Me.pnlTop.Controls.Add(Me.btnUpdateChangesImg)
        Me.pnlTop.Controls.Add(Me.cbRefreshAll)
        Me.pnlTop.Controls.Add(Me.btnRefreshDataImg)
        Me.pnlTop.Controls.Add(Me.Panel12)
        Me.pnlTop.Controls.Add(Me.Panel9)
        Me.pnlTop.Controls.Add(Me.Panel8)
        Me.pnlTop.Controls.Add(Me.Panel31)
        Me.pnlTop.Controls.Add(Me.btnOpenPrintSettingImg)
        Me.pnlTop.Controls.Add(Me.btnAddNewNamuna9)
        Me.pnlTop.Controls.Add(Me.Label14)
        Me.pnlTop.Controls.Add(Me.btnUpdateImg)
        Me.pnlTop.Controls.Add(Me.btnShowImg)
        Me.pnlTop.Controls.Add(Me.btnShowFindImg)
        Me.pnlTop.Controls.Add(Me.Label4)
        Me.pnlTop.Controls.Add(Me.btnExitImg)
        Me.pnlTop.Controls.Add(Me.Panel21)
        Me.pnlTop.Controls.Add(Me.cbNoticeFees)
        Me.pnlTop.Controls.Add(Me.cbWarantFees)
        Me.pnlTop.Controls.Add(Me.cbShowAllNondi)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1629, 75)
        Me.pnlTop.TabIndex = 136
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1209, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 185
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'lblRemoveSut
        '
        Me.lblRemoveSut.AutoSize = True
        Me.lblRemoveSut.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!)
        Me.lblRemoveSut.Location = New System.Drawing.Point(578, 47)
        Me.lblRemoveSut.Name = "lblRemoveSut"
        Me.lblRemoveSut.Size = New System.Drawing.Size(59, 20)
        Me.lblRemoveSut.TabIndex = 184
        Me.lblRemoveSut.TabStop = True
        Me.lblRemoveSut.Text = "सूट काढा"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(931, 41)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 35)
        Me.Label24.TabIndex = 172
        Me.Label24.Text = "न.८ मधील बदल घ्या"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel74.Location = New System.Drawing.Point(793, 40)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(2, 34)
        Me.Panel74.TabIndex = 182
        '
        'LblShowHide
        '
        Me.LblShowHide.AutoSize = True
        Me.LblShowHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LblShowHide.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!)
        Me.LblShowHide.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblShowHide.Location = New System.Drawing.Point(650, 47)
        Me.LblShowHide.Name = "LblShowHide"
        Me.LblShowHide.Size = New System.Drawing.Size(139, 20)
        Me.LblShowHide.TabIndex = 181
        Me.LblShowHide.Text = "Show/Hide Column "
        '
        'cbDand
        '
        Me.cbDand.AutoSize = True
        Me.cbDand.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDand.Location = New System.Drawing.Point(430, 46)
        Me.cbDand.Name = "cbDand"
        Me.cbDand.Size = New System.Drawing.Size(78, 24)
        Me.cbDand.TabIndex = 178
        Me.cbDand.Text = "दंड लावा"
        Me.cbDand.UseVisualStyleBackColor = True
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel59.Location = New System.Drawing.Point(509, 42)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(2, 34)
        Me.Panel59.TabIndex = 179
        '
        'lblSutLava
        '
        Me.lblSutLava.AutoSize = True
        Me.lblSutLava.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!)
        Me.lblSutLava.Location = New System.Drawing.Point(515, 46)
        Me.lblSutLava.Name = "lblSutLava"
        Me.lblSutLava.Size = New System.Drawing.Size(60, 20)
        Me.lblSutLava.TabIndex = 180
        Me.lblSutLava.TabStop = True
        Me.lblSutLava.Text = "सूट लावा"
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Indigo
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.CheckBox1.Location = New System.Drawing.Point(1597, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(30, 73)
        Me.CheckBox1.TabIndex = 177
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'btnUpdateChangesImg
        '
        Me.btnUpdateChangesImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdateChangesImg.Image = My.Resources.Resources.SaveChanges
        Me.btnUpdateChangesImg.Location = New System.Drawing.Point(1323, 8)
        Me.btnUpdateChangesImg.Name = "btnUpdateChangesImg"
        Me.btnUpdateChangesImg.Size = New System.Drawing.Size(106, 38)
        Me.btnUpdateChangesImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnUpdateChangesImg.TabIndex = 173
        Me.btnUpdateChangesImg.TabStop = False
        Me.btnUpdateChangesImg.Visible = False
        '
        'cbRefreshAll
        '
        Me.cbRefreshAll.AutoSize = True
        Me.cbRefreshAll.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRefreshAll.Location = New System.Drawing.Point(995, 46)
        Me.cbRefreshAll.Name = "cbRefreshAll"
        Me.cbRefreshAll.Size = New System.Drawing.Size(127, 24)
        Me.cbRefreshAll.TabIndex = 169
        Me.cbRefreshAll.Text = "पूर्ण नावांमध्ये घ्या"
        Me.cbRefreshAll.UseVisualStyleBackColor = True
        '
        'btnRefreshDataImg
        '
        Me.btnRefreshDataImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnRefreshDataImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefreshDataImg.Image = My.Resources.Resources.btnRefreshImg
        Me.btnRefreshDataImg.Location = New System.Drawing.Point(1125, 43)
        Me.btnRefreshDataImg.Name = "btnRefreshDataImg"
        Me.btnRefreshDataImg.Size = New System.Drawing.Size(46, 28)
        Me.btnRefreshDataImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnRefreshDataImg.TabIndex = 171
        Me.btnRefreshDataImg.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel12.Location = New System.Drawing.Point(929, 41)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(2, 34)
        Me.Panel12.TabIndex = 168
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel9.Location = New System.Drawing.Point(200, -1)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(2, 74)
        Me.Panel9.TabIndex = 167
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel8.Location = New System.Drawing.Point(1171, -1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(2, 74)
        Me.Panel8.TabIndex = 166
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel31.Location = New System.Drawing.Point(202, 41)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(971, 1)
        Me.Panel31.TabIndex = 164
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BackgroundImage = CType(resources.GetObject("Panel21.BackgroundImage"), System.Drawing.Image)
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.btnPrint9K2)
        Me.Panel21.Controls.Add(Me.Button1)
        Me.Panel21.Controls.Add(Me.btnMagniLekh)
        Me.Panel21.Controls.Add(Me.Panel4)
        Me.Panel21.Controls.Add(Me.btnPrintPaniP2)
        Me.Panel21.Controls.Add(Me.btnNamuna10)
        Me.Panel21.Controls.Add(Me.Button4)
        Me.Panel21.Controls.Add(Me.Button3)
        Me.Panel21.Controls.Add(Me.Button2)
        Me.Panel21.Controls.Add(Me.btnPrint9k)
        Me.Panel21.Controls.Add(Me.BTNUPDATE)
        Me.Panel21.Controls.Add(Me.BTNEXIT)
        Me.Panel21.Controls.Add(Me.btnPrint)
        Me.Panel21.Controls.Add(Me.btnPrint9Genp2)
        Me.Panel21.Location = New System.Drawing.Point(1307, 29)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(10, 75)
        Me.Panel21.TabIndex = 2
        Me.Panel21.Visible = False
        '
        'btnPrint9K2
        '
        Me.btnPrint9K2.BackgroundImage = CType(resources.GetObject("btnPrint9K2.BackgroundImage"), System.Drawing.Image)
        Me.btnPrint9K2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint9K2.Location = New System.Drawing.Point(705, 40)
        Me.btnPrint9K2.Name = "btnPrint9K2"
        Me.btnPrint9K2.Size = New System.Drawing.Size(44, 28)
        Me.btnPrint9K2.TabIndex = 33
        Me.btnPrint9K2.Text = "9K 2"
        Me.btnPrint9K2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(829, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 28)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "2"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnMagniLekh
        '
        Me.btnMagniLekh.BackgroundImage = CType(resources.GetObject("btnMagniLekh.BackgroundImage"), System.Drawing.Image)
        Me.btnMagniLekh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMagniLekh.Location = New System.Drawing.Point(754, 40)
        Me.btnMagniLekh.Name = "btnMagniLekh"
        Me.btnMagniLekh.Size = New System.Drawing.Size(75, 28)
        Me.btnMagniLekh.TabIndex = 31
        Me.btnMagniLekh.Text = "&PRINT Lekh"
        Me.btnMagniLekh.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Location = New System.Drawing.Point(79, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(2, 35)
        Me.Panel4.TabIndex = 27
        '
        'btnPrintPaniP2
        '
        Me.btnPrintPaniP2.BackgroundImage = CType(resources.GetObject("btnPrintPaniP2.BackgroundImage"), System.Drawing.Image)
        Me.btnPrintPaniP2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrintPaniP2.Location = New System.Drawing.Point(532, 40)
        Me.btnPrintPaniP2.Name = "btnPrintPaniP2"
        Me.btnPrintPaniP2.Size = New System.Drawing.Size(96, 28)
        Me.btnPrintPaniP2.TabIndex = 11
        Me.btnPrintPaniP2.Text = "&PRINT 9 Pani p2"
        Me.btnPrintPaniP2.UseVisualStyleBackColor = True
        '
        'btnNamuna10
        '
        Me.btnNamuna10.BackgroundImage = CType(resources.GetObject("btnNamuna10.BackgroundImage"), System.Drawing.Image)
        Me.btnNamuna10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNamuna10.Location = New System.Drawing.Point(867, 40)
        Me.btnNamuna10.Name = "btnNamuna10"
        Me.btnNamuna10.Size = New System.Drawing.Size(77, 28)
        Me.btnNamuna10.TabIndex = 10
        Me.btnNamuna10.Text = "NAMUNA 10"
        Me.btnNamuna10.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.ForeColor = System.Drawing.Color.Navy
        Me.Button4.Location = New System.Drawing.Point(156, 40)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 28)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "PRINT 9 ALL PG 2"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(449, 40)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(81, 28)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "&PRINT 9 Pani"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.ForeColor = System.Drawing.Color.Purple
        Me.Button2.Location = New System.Drawing.Point(268, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 28)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "&PRINT 9 Gen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnPrint9k
        '
        Me.btnPrint9k.BackgroundImage = CType(resources.GetObject("btnPrint9k.BackgroundImage"), System.Drawing.Image)
        Me.btnPrint9k.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint9k.Location = New System.Drawing.Point(636, 39)
        Me.btnPrint9k.Name = "btnPrint9k"
        Me.btnPrint9k.Size = New System.Drawing.Size(66, 28)
        Me.btnPrint9k.TabIndex = 6
        Me.btnPrint9k.Text = "&PRINT 9 k"
        Me.btnPrint9k.UseVisualStyleBackColor = True
        '
        'BTNUPDATE
        '
        Me.BTNUPDATE.BackgroundImage = CType(resources.GetObject("BTNUPDATE.BackgroundImage"), System.Drawing.Image)
        Me.BTNUPDATE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTNUPDATE.ForeColor = System.Drawing.Color.Green
        Me.BTNUPDATE.Location = New System.Drawing.Point(2, 40)
        Me.BTNUPDATE.Name = "BTNUPDATE"
        Me.BTNUPDATE.Size = New System.Drawing.Size(79, 28)
        Me.BTNUPDATE.TabIndex = 5
        Me.BTNUPDATE.Text = "&UPDATE"
        Me.BTNUPDATE.UseVisualStyleBackColor = True
        '
        'BTNEXIT
        '
        Me.BTNEXIT.BackgroundImage = CType(resources.GetObject("BTNEXIT.BackgroundImage"), System.Drawing.Image)
        Me.BTNEXIT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTNEXIT.Location = New System.Drawing.Point(943, 40)
        Me.BTNEXIT.Name = "BTNEXIT"
        Me.BTNEXIT.Size = New System.Drawing.Size(41, 28)
        Me.BTNEXIT.TabIndex = 4
        Me.BTNEXIT.Text = "E&XIT"
        Me.BTNEXIT.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.BackgroundImage = CType(resources.GetObject("btnPrint.BackgroundImage"), System.Drawing.Image)
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint.ForeColor = System.Drawing.Color.Navy
        Me.btnPrint.Location = New System.Drawing.Point(85, 40)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(71, 28)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "&PRINT 9 All"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnPrint9Genp2
        '
        Me.btnPrint9Genp2.BackgroundImage = CType(resources.GetObject("btnPrint9Genp2.BackgroundImage"), System.Drawing.Image)
        Me.btnPrint9Genp2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint9Genp2.ForeColor = System.Drawing.Color.Purple
        Me.btnPrint9Genp2.Location = New System.Drawing.Point(349, 40)
        Me.btnPrint9Genp2.Name = "btnPrint9Genp2"
        Me.btnPrint9Genp2.Size = New System.Drawing.Size(96, 28)
        Me.btnPrint9Genp2.TabIndex = 0
        Me.btnPrint9Genp2.Text = "&PRINT 9GEN P2"
        Me.btnPrint9Genp2.UseVisualStyleBackColor = True
        '
        'cbShowAllNondi
        '
        Me.cbShowAllNondi.AutoSize = True
        Me.cbShowAllNondi.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowAllNondi.Location = New System.Drawing.Point(797, 46)
        Me.cbShowAllNondi.Name = "cbShowAllNondi"
        Me.cbShowAllNondi.Size = New System.Drawing.Size(139, 24)
        Me.cbShowAllNondi.TabIndex = 165
        Me.cbShowAllNondi.Text = "नवीन नोंदी एड करा"
        Me.cbShowAllNondi.UseVisualStyleBackColor = True
        '
        'btnShowGroup
        '
        Me.btnShowGroup.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnShowGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowGroup.Enabled = False
        Me.btnShowGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowGroup.ForeColor = System.Drawing.Color.Navy
        Me.btnShowGroup.Location = New System.Drawing.Point(462, 9)
        Me.btnShowGroup.Name = "btnShowGroup"
        Me.btnShowGroup.Size = New System.Drawing.Size(75, 31)
        Me.btnShowGroup.TabIndex = 45
        Me.btnShowGroup.Text = "दाखवा 1"
        Me.btnShowGroup.UseVisualStyleBackColor = True
        Me.btnShowGroup.Visible = False
        '
        'btnShow
        '
        Me.btnShow.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnShow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.ForeColor = System.Drawing.Color.Navy
        Me.btnShow.Location = New System.Drawing.Point(387, 9)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(75, 31)
        Me.btnShow.TabIndex = 19
        Me.btnShow.Text = "दाखवा"
        Me.btnShow.UseVisualStyleBackColor = True
        Me.btnShow.Visible = False
        '
        'btnShowFind
        '
        Me.btnShowFind.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnShowFind.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowFind.ForeColor = System.Drawing.Color.Navy
        Me.btnShowFind.Location = New System.Drawing.Point(540, 9)
        Me.btnShowFind.Name = "btnShowFind"
        Me.btnShowFind.Size = New System.Drawing.Size(75, 31)
        Me.btnShowFind.TabIndex = 29
        Me.btnShowFind.Text = "शोधा"
        Me.btnShowFind.UseVisualStyleBackColor = True
        Me.btnShowFind.Visible = False
        '
        'pnlSearch
        '
        Me.pnlSearch.BackColor = System.Drawing.Color.Silver
        Me.pnlSearch.BackgroundImage = CType(resources.GetObject("pnlSearch.BackgroundImage"), System.Drawing.Image)
        Me.pnlSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSearch.Controls.Add(Me.Label8)
        Me.pnlSearch.Controls.Add(Me.btnExitSearchImg)
        Me.pnlSearch.Controls.Add(Me.btnSearchImg)
        Me.pnlSearch.Controls.Add(Me.btnExitSearch)
        Me.pnlSearch.Controls.Add(Me.btnSearch)
        Me.pnlSearch.Controls.Add(Me.txtName)
        Me.pnlSearch.Location = New System.Drawing.Point(640, 3)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(363, 62)
        Me.pnlSearch.TabIndex = 134
        Me.pnlSearch.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(262, 21)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "मालमत्ता क्र. किवा मालकाचे नाव टाका"
        '
        'btnExitSearchImg
        '
        Me.btnExitSearchImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExitSearchImg.Image = CType(resources.GetObject("btnExitSearchImg.Image"), System.Drawing.Image)
        Me.btnExitSearchImg.Location = New System.Drawing.Point(301, 28)
        Me.btnExitSearchImg.Name = "btnExitSearchImg"
        Me.btnExitSearchImg.Size = New System.Drawing.Size(56, 27)
        Me.btnExitSearchImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExitSearchImg.TabIndex = 123
        Me.btnExitSearchImg.TabStop = False
        '
        'btnSearchImg
        '
        Me.btnSearchImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSearchImg.Image = CType(resources.GetObject("btnSearchImg.Image"), System.Drawing.Image)
        Me.btnSearchImg.Location = New System.Drawing.Point(242, 28)
        Me.btnSearchImg.Name = "btnSearchImg"
        Me.btnSearchImg.Size = New System.Drawing.Size(56, 27)
        Me.btnSearchImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSearchImg.TabIndex = 122
        Me.btnSearchImg.TabStop = False
        '
        'btnExitSearch
        '
        Me.btnExitSearch.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnExitSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExitSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitSearch.ForeColor = System.Drawing.Color.Navy
        Me.btnExitSearch.Location = New System.Drawing.Point(297, 66)
        Me.btnExitSearch.Name = "btnExitSearch"
        Me.btnExitSearch.Size = New System.Drawing.Size(63, 31)
        Me.btnExitSearch.TabIndex = 31
        Me.btnExitSearch.Text = "बंद"
        Me.btnExitSearch.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Navy
        Me.btnSearch.Location = New System.Drawing.Point(235, 66)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(63, 31)
        Me.btnSearch.TabIndex = 30
        Me.btnSearch.Text = "शोधा"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.White
        Me.txtName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(8, 26)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(228, 27)
        Me.txtName.TabIndex = 1
        '
        'pnlNamuna9
        '
        Me.pnlNamuna9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlNamuna9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNamuna9.Controls.Add(Me.btnDeleteNamuna9Img)
        Me.pnlNamuna9.Controls.Add(Me.cmbDelVillage)
        Me.pnlNamuna9.Controls.Add(Me.Label26)
        Me.pnlNamuna9.Controls.Add(Me.Label29)
        Me.pnlNamuna9.Controls.Add(Me.cmbDelSal)
        Me.pnlNamuna9.Controls.Add(Me.Label25)
        Me.pnlNamuna9.Controls.Add(Me.Label19)
        Me.pnlNamuna9.Controls.Add(Me.cmbN9Gao)
        Me.pnlNamuna9.Controls.Add(Me.Label17)
        Me.pnlNamuna9.Controls.Add(Me.Label23)
        Me.pnlNamuna9.Controls.Add(Me.cmbToSal)
        Me.pnlNamuna9.Controls.Add(Me.Panel32)
        Me.pnlNamuna9.Controls.Add(Me.Label22)
        Me.pnlNamuna9.Controls.Add(Me.PictureBox7)
        Me.pnlNamuna9.Controls.Add(Me.Panel28)
        Me.pnlNamuna9.Controls.Add(Me.Panel29)
        Me.pnlNamuna9.Controls.Add(Me.Label21)
        Me.pnlNamuna9.Controls.Add(Me.Label20)
        Me.pnlNamuna9.Controls.Add(Me.cmbFromSal)
        Me.pnlNamuna9.Controls.Add(Me.pb1)
        Me.pnlNamuna9.Controls.Add(Me.btnMakeAndSaveN9)
        Me.pnlNamuna9.Controls.Add(Me.lblTip)
        Me.pnlNamuna9.Controls.Add(Me.Label18)
        Me.pnlNamuna9.Controls.Add(Me.cmbDataSource)
        Me.pnlNamuna9.Controls.Add(Me.Label16)
        Me.pnlNamuna9.Controls.Add(Me.cmbSalAdd)
        Me.pnlNamuna9.Controls.Add(Me.Panel23)
        Me.pnlNamuna9.Controls.Add(Me.Panel24)
        Me.pnlNamuna9.Controls.Add(Me.Panel25)
        Me.pnlNamuna9.Controls.Add(Me.Panel27)
        Me.pnlNamuna9.Controls.Add(Me.Panel33)
        Me.pnlNamuna9.Location = New System.Drawing.Point(207, 5)
        Me.pnlNamuna9.Name = "pnlNamuna9"
        Me.pnlNamuna9.Size = New System.Drawing.Size(504, 54)
        Me.pnlNamuna9.TabIndex = 135
        Me.pnlNamuna9.Visible = False
        '
        'btnDeleteNamuna9Img
        '
        Me.btnDeleteNamuna9Img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteNamuna9Img.Image = My.Resources.Resources.DeleteButtonEng
        Me.btnDeleteNamuna9Img.Location = New System.Drawing.Point(378, 479)
        Me.btnDeleteNamuna9Img.Name = "btnDeleteNamuna9Img"
        Me.btnDeleteNamuna9Img.Size = New System.Drawing.Size(159, 42)
        Me.btnDeleteNamuna9Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnDeleteNamuna9Img.TabIndex = 182
        Me.btnDeleteNamuna9Img.TabStop = False
        '
        'cmbDelVillage
        '
        Me.cmbDelVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelVillage.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDelVillage.FormattingEnabled = True
        Me.cmbDelVillage.Location = New System.Drawing.Point(154, 466)
        Me.cmbDelVillage.Name = "cmbDelVillage"
        Me.cmbDelVillage.Size = New System.Drawing.Size(193, 29)
        Me.cmbDelVillage.TabIndex = 180
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(27, 469)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 21)
        Me.Label26.TabIndex = 181
        Me.Label26.Text = "गाव / मोहोल्ला :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(51, 502)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 21)
        Me.Label29.TabIndex = 179
        Me.Label29.Text = "साल निवडा :"
        '
        'cmbDelSal
        '
        Me.cmbDelSal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDelSal.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDelSal.FormattingEnabled = True
        Me.cmbDelSal.Location = New System.Drawing.Point(154, 499)
        Me.cmbDelSal.Name = "cmbDelSal"
        Me.cmbDelSal.Size = New System.Drawing.Size(193, 29)
        Me.cmbDelSal.TabIndex = 178
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(0, 427)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(502, 26)
        Me.Label25.TabIndex = 177
        Me.Label25.Text = "नमुना ९ डिलीट करणे साठी"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(0, 266)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(502, 26)
        Me.Label19.TabIndex = 176
        Me.Label19.Text = "नमुना ९ मध्ये मागील सालातील एकूण चे आकडे थकीत मध्ये आकडे घेण्यासाठी"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbN9Gao
        '
        Me.cmbN9Gao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbN9Gao.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbN9Gao.FormattingEnabled = True
        Me.cmbN9Gao.Location = New System.Drawing.Point(165, 66)
        Me.cmbN9Gao.Name = "cmbN9Gao"
        Me.cmbN9Gao.Size = New System.Drawing.Size(193, 29)
        Me.cmbN9Gao.TabIndex = 174
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(1, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(603, 21)
        Me.Label17.TabIndex = 147
        Me.Label17.Text = "नवीन सालासाठी नमुना ९ बनविणेसाठी"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(38, 69)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 21)
        Me.Label23.TabIndex = 175
        Me.Label23.Text = "गाव / मोहोल्ला :"
        '
        'cmbToSal
        '
        Me.cmbToSal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbToSal.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbToSal.FormattingEnabled = True
        Me.cmbToSal.Location = New System.Drawing.Point(454, 296)
        Me.cmbToSal.Name = "cmbToSal"
        Me.cmbToSal.Size = New System.Drawing.Size(138, 29)
        Me.cmbToSal.TabIndex = 161
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.cbMagilEkun)
        Me.Panel32.Controls.Add(Me.cbMagilChalu)
        Me.Panel32.Controls.Add(Me.cbMagilThakit)
        Me.Panel32.Location = New System.Drawing.Point(166, 332)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(426, 39)
        Me.Panel32.TabIndex = 172
        '
        'cbMagilEkun
        '
        Me.cbMagilEkun.AutoSize = True
        Me.cbMagilEkun.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMagilEkun.Location = New System.Drawing.Point(271, 7)
        Me.cbMagilEkun.Name = "cbMagilEkun"
        Me.cbMagilEkun.Size = New System.Drawing.Size(113, 22)
        Me.cbMagilEkun.TabIndex = 2
        Me.cbMagilEkun.Text = "मागील एकूण चे"
        Me.cbMagilEkun.UseVisualStyleBackColor = True
        '
        'cbMagilChalu
        '
        Me.cbMagilChalu.AutoSize = True
        Me.cbMagilChalu.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMagilChalu.Location = New System.Drawing.Point(149, 7)
        Me.cbMagilChalu.Name = "cbMagilChalu"
        Me.cbMagilChalu.Size = New System.Drawing.Size(114, 22)
        Me.cbMagilChalu.TabIndex = 1
        Me.cbMagilChalu.Text = "मागील चालू चे "
        Me.cbMagilChalu.UseVisualStyleBackColor = True
        '
        'cbMagilThakit
        '
        Me.cbMagilThakit.AutoSize = True
        Me.cbMagilThakit.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMagilThakit.Location = New System.Drawing.Point(19, 7)
        Me.cbMagilThakit.Name = "cbMagilThakit"
        Me.cbMagilThakit.Size = New System.Drawing.Size(122, 22)
        Me.cbMagilThakit.TabIndex = 0
        Me.cbMagilThakit.Text = "मागील थकीत चे "
        Me.cbMagilThakit.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(5, 327)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(153, 52)
        Me.Label22.TabIndex = 171
        Me.Label22.Text = "कोणते आकडे थकीत मध्ये घायचे :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.BadalKaraAndSaveKra
        Me.PictureBox7.Location = New System.Drawing.Point(450, 378)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(142, 37)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 167
        Me.PictureBox7.TabStop = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel28.Location = New System.Drawing.Point(501, 40)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(1, 11)
        Me.Panel28.TabIndex = 140
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel29.Location = New System.Drawing.Point(0, 40)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(1, 11)
        Me.Panel29.TabIndex = 139
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(306, 300)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(152, 21)
        Me.Label21.TabIndex = 162
        Me.Label21.Text = "कोणत्या साला मध्ये  :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(5, 300)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(155, 21)
        Me.Label20.TabIndex = 160
        Me.Label20.Text = "कोणत्या साला मधून  :"
        '
        'cmbFromSal
        '
        Me.cmbFromSal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFromSal.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbFromSal.FormattingEnabled = True
        Me.cmbFromSal.Location = New System.Drawing.Point(165, 296)
        Me.cmbFromSal.Name = "cmbFromSal"
        Me.cmbFromSal.Size = New System.Drawing.Size(138, 29)
        Me.cmbFromSal.TabIndex = 159
        '
        'pb1
        '
        Me.pb1.Location = New System.Drawing.Point(165, 209)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(480, 15)
        Me.pb1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pb1.TabIndex = 157
        '
        'btnMakeAndSaveN9
        '
        Me.btnMakeAndSaveN9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMakeAndSaveN9.Image = My.Resources.Resources.btnBanwaAndSaveKra_copy
        Me.btnMakeAndSaveN9.Location = New System.Drawing.Point(450, 226)
        Me.btnMakeAndSaveN9.Name = "btnMakeAndSaveN9"
        Me.btnMakeAndSaveN9.Size = New System.Drawing.Size(142, 37)
        Me.btnMakeAndSaveN9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnMakeAndSaveN9.TabIndex = 155
        Me.btnMakeAndSaveN9.TabStop = False
        '
        'lblTip
        '
        Me.lblTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTip.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTip.Location = New System.Drawing.Point(165, 166)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(480, 40)
        Me.lblTip.TabIndex = 152
        Me.lblTip.Text = "(टीप :   )"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(5, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 21)
        Me.Label18.TabIndex = 151
        Me.Label18.Text = "डाटा कोठून घ्यायचा :"
        '
        'cmbDataSource
        '
        Me.cmbDataSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDataSource.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDataSource.FormattingEnabled = True
        Me.cmbDataSource.Items.AddRange(New Object() {"जुन्या नमुना ९ मधून डाटा घेणे", "नवीन बनवा (चालू चे आकडे नमुना ८ मधून आहे तसा डाटा घेऊन)"})
        Me.cmbDataSource.Location = New System.Drawing.Point(165, 136)
        Me.cmbDataSource.Name = "cmbDataSource"
        Me.cmbDataSource.Size = New System.Drawing.Size(480, 29)
        Me.cmbDataSource.TabIndex = 150
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(62, 102)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 21)
        Me.Label16.TabIndex = 149
        Me.Label16.Text = "साल निवडा :"
        '
        'cmbSalAdd
        '
        Me.cmbSalAdd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSalAdd.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbSalAdd.FormattingEnabled = True
        Me.cmbSalAdd.Location = New System.Drawing.Point(165, 99)
        Me.cmbSalAdd.Name = "cmbSalAdd"
        Me.cmbSalAdd.Size = New System.Drawing.Size(193, 29)
        Me.cmbSalAdd.TabIndex = 148
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 39)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(502, 1)
        Me.Panel23.TabIndex = 146
        '
        'Panel24
        '
        Me.Panel24.BackgroundImage = CType(resources.GetObject("Panel24.BackgroundImage"), System.Drawing.Image)
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel24.Controls.Add(Me.PictureBox2)
        Me.Panel24.Controls.Add(Me.Label15)
        Me.Panel24.Controls.Add(Me.btnHidePnlNamuna9)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(0, 1)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(502, 38)
        Me.Panel24.TabIndex = 145
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.ModifyVillage
        Me.PictureBox2.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(43, 37)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(49, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(293, 33)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "नवीन नमुना ९  बनविणेसाठी"
        '
        'btnHidePnlNamuna9
        '
        Me.btnHidePnlNamuna9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHidePnlNamuna9.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnHidePnlNamuna9.Image = My.Resources.Resources.Close_Box_Red
        Me.btnHidePnlNamuna9.Location = New System.Drawing.Point(459, 0)
        Me.btnHidePnlNamuna9.Name = "btnHidePnlNamuna9"
        Me.btnHidePnlNamuna9.Size = New System.Drawing.Size(43, 38)
        Me.btnHidePnlNamuna9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnHidePnlNamuna9.TabIndex = 156
        Me.btnHidePnlNamuna9.TabStop = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(0, 0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(502, 1)
        Me.Panel25.TabIndex = 144
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel27.Location = New System.Drawing.Point(0, 51)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(502, 1)
        Me.Panel27.TabIndex = 141
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel33.Location = New System.Drawing.Point(0, 61)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(800, 1)
        Me.Panel33.TabIndex = 134
        '
        'pnlPrintSetting
        '
        Me.pnlPrintSetting.AutoScroll = True
        Me.pnlPrintSetting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPrintSetting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPrintSetting.Controls.Add(Me.Panel85)
        Me.pnlPrintSetting.Controls.Add(Me.Panel84)
        Me.pnlPrintSetting.Controls.Add(Me.Panel83)
        Me.pnlPrintSetting.Controls.Add(Me.Panel82)
        Me.pnlPrintSetting.Controls.Add(Me.Label84)
        Me.pnlPrintSetting.Controls.Add(Me.btnPrint9AllPagewiseTotal)
        Me.pnlPrintSetting.Controls.Add(Me.Label81)
        Me.pnlPrintSetting.Controls.Add(Me.Panel75)
        Me.pnlPrintSetting.Controls.Add(Me.Label80)
        Me.pnlPrintSetting.Controls.Add(Me.Panel20)
        Me.pnlPrintSetting.Controls.Add(Me.Panel1)
        Me.pnlPrintSetting.Controls.Add(Me.Panel35)
        Me.pnlPrintSetting.Controls.Add(Me.Panel7)
        Me.pnlPrintSetting.Controls.Add(Me.Panel17)
        Me.pnlPrintSetting.Controls.Add(Me.Panel6)
        Me.pnlPrintSetting.Controls.Add(Me.Panel19)
        Me.pnlPrintSetting.Controls.Add(Me.btnNamuna10Img)
        Me.pnlPrintSetting.Controls.Add(Me.Panel18)
        Me.pnlPrintSetting.Controls.Add(Me.Panel16)
        Me.pnlPrintSetting.Controls.Add(Me.Panel15)
        Me.pnlPrintSetting.Controls.Add(Me.Panel14)
        Me.pnlPrintSetting.Controls.Add(Me.cbWaterConnection)
        Me.pnlPrintSetting.Controls.Add(Me.cmbWaterConnection)
        Me.pnlPrintSetting.Controls.Add(Me.Panel11)
        Me.pnlPrintSetting.Controls.Add(Me.Panel10)
        Me.pnlPrintSetting.Controls.Add(Me.Label12)
        Me.pnlPrintSetting.Controls.Add(Me.cbNotaxHide)
        Me.pnlPrintSetting.Controls.Add(Me.cbSelAll)
        Me.pnlPrintSetting.Controls.Add(Me.cbRemoveNilPani)
        Me.pnlPrintSetting.Controls.Add(Me.cbSortByName)
        Me.pnlPrintSetting.Controls.Add(Me.CBGross)
        Me.pnlPrintSetting.Controls.Add(Me.cbThakit)
        Me.pnlPrintSetting.Controls.Add(Me.cbEkun)
        Me.pnlPrintSetting.Controls.Add(Me.cbChalu)
        Me.pnlPrintSetting.Controls.Add(Me.Label31)
        Me.pnlPrintSetting.Controls.Add(Me.Label161)
        Me.pnlPrintSetting.Controls.Add(Me.Panel81)
        Me.pnlPrintSetting.Location = New System.Drawing.Point(47, 62)
        Me.pnlPrintSetting.Name = "pnlPrintSetting"
        Me.pnlPrintSetting.Size = New System.Drawing.Size(726, 620)
        Me.pnlPrintSetting.TabIndex = 70
        '
        'Panel85
        '
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.imgPrint9KColor)
        Me.Panel85.Controls.Add(Me.Label87)
        Me.Panel85.Location = New System.Drawing.Point(570, 350)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(144, 78)
        Me.Panel85.TabIndex = 171
        '
        'imgPrint9KColor
        '
        Me.imgPrint9KColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgPrint9KColor.Image = CType(resources.GetObject("imgPrint9KColor.Image"), System.Drawing.Image)
        Me.imgPrint9KColor.Location = New System.Drawing.Point(27, 42)
        Me.imgPrint9KColor.Name = "imgPrint9KColor"
        Me.imgPrint9KColor.Size = New System.Drawing.Size(88, 31)
        Me.imgPrint9KColor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgPrint9KColor.TabIndex = 127
        Me.imgPrint9KColor.TabStop = False
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(0, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(142, 37)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "कलर मधे मागणी बिल प्रिंट काढणे साठी"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel84.Location = New System.Drawing.Point(712, 269)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(1, 81)
        Me.Panel84.TabIndex = 170
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.Gray
        Me.Panel83.Location = New System.Drawing.Point(570, 348)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(143, 1)
        Me.Panel83.TabIndex = 169
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel82.Location = New System.Drawing.Point(570, 269)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(1, 80)
        Me.Panel82.TabIndex = 168
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(572, 276)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(139, 23)
        Me.Label84.TabIndex = 167
        Me.Label84.Text = "पेज नुसार टोटल साठी"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint9AllPagewiseTotal
        '
        Me.btnPrint9AllPagewiseTotal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9AllPagewiseTotal.Image = CType(resources.GetObject("btnPrint9AllPagewiseTotal.Image"), System.Drawing.Image)
        Me.btnPrint9AllPagewiseTotal.Location = New System.Drawing.Point(595, 307)
        Me.btnPrint9AllPagewiseTotal.Name = "btnPrint9AllPagewiseTotal"
        Me.btnPrint9AllPagewiseTotal.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9AllPagewiseTotal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9AllPagewiseTotal.TabIndex = 165
        Me.btnPrint9AllPagewiseTotal.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Navy
        Me.Label81.Location = New System.Drawing.Point(31, 278)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(57, 20)
        Me.Label81.TabIndex = 163
        Me.Label81.Text = "सूट सह :"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel75
        '
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Controls.Add(Me.Panel76)
        Me.Panel75.Controls.Add(Me.Panel77)
        Me.Panel75.Controls.Add(Me.Panel78)
        Me.Panel75.Controls.Add(Me.Panel79)
        Me.Panel75.Controls.Add(Me.PictureBox13)
        Me.Panel75.Controls.Add(Me.PictureBox15)
        Me.Panel75.Controls.Add(Me.PictureBox18)
        Me.Panel75.Controls.Add(Me.btnPrintLekhSut)
        Me.Panel75.Controls.Add(Me.btnPrint9KSut)
        Me.Panel75.Controls.Add(Me.PictureBox31)
        Me.Panel75.Controls.Add(Me.btnPrintPaniSut)
        Me.Panel75.Controls.Add(Me.PictureBox33)
        Me.Panel75.Controls.Add(Me.btnPrintGenSut)
        Me.Panel75.Controls.Add(Me.PictureBox35)
        Me.Panel75.Controls.Add(Me.btnPrint9AllSut)
        Me.Panel75.Location = New System.Drawing.Point(90, 278)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(481, 44)
        Me.Panel75.TabIndex = 162
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel76.Location = New System.Drawing.Point(100, -4)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(1, 113)
        Me.Panel76.TabIndex = 153
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel77.Location = New System.Drawing.Point(195, -4)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(1, 113)
        Me.Panel77.TabIndex = 152
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel78.Location = New System.Drawing.Point(289, -4)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(1, 113)
        Me.Panel78.TabIndex = 151
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel79.Location = New System.Drawing.Point(383, -8)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(1, 113)
        Me.Panel79.TabIndex = 150
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Image = My.Resources.Resources.btnVasuli
        Me.PictureBox13.Location = New System.Drawing.Point(198, 72)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 149
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Image = My.Resources.Resources.btnVasuli
        Me.PictureBox15.Location = New System.Drawing.Point(104, 72)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 148
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = My.Resources.Resources.btnVasuli
        Me.PictureBox18.Location = New System.Drawing.Point(10, 72)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 147
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        '
        'btnPrintLekhSut
        '
        Me.btnPrintLekhSut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintLekhSut.Image = CType(resources.GetObject("btnPrintLekhSut.Image"), System.Drawing.Image)
        Me.btnPrintLekhSut.Location = New System.Drawing.Point(386, 3)
        Me.btnPrintLekhSut.Name = "btnPrintLekhSut"
        Me.btnPrintLekhSut.Size = New System.Drawing.Size(88, 31)
        Me.btnPrintLekhSut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintLekhSut.TabIndex = 128
        Me.btnPrintLekhSut.TabStop = False
        '
        'btnPrint9KSut
        '
        Me.btnPrint9KSut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9KSut.Image = CType(resources.GetObject("btnPrint9KSut.Image"), System.Drawing.Image)
        Me.btnPrint9KSut.Location = New System.Drawing.Point(292, 3)
        Me.btnPrint9KSut.Name = "btnPrint9KSut"
        Me.btnPrint9KSut.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9KSut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9KSut.TabIndex = 126
        Me.btnPrint9KSut.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(198, 38)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 125
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Visible = False
        '
        'btnPrintPaniSut
        '
        Me.btnPrintPaniSut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintPaniSut.Image = CType(resources.GetObject("btnPrintPaniSut.Image"), System.Drawing.Image)
        Me.btnPrintPaniSut.Location = New System.Drawing.Point(198, 3)
        Me.btnPrintPaniSut.Name = "btnPrintPaniSut"
        Me.btnPrintPaniSut.Size = New System.Drawing.Size(88, 31)
        Me.btnPrintPaniSut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintPaniSut.TabIndex = 124
        Me.btnPrintPaniSut.TabStop = False
        Me.btnPrintPaniSut.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(104, 38)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 123
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Visible = False
        '
        'btnPrintGenSut
        '
        Me.btnPrintGenSut.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
