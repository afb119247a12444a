Partial Class frmUpdateOnlineDB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdateOnlineDB))
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tblDownloadData = New System.Windows.Forms.TabPage()
        Me.lnkScreenshot = New System.Windows.Forms.LinkLabel()
        Me.btnUpdateTransaction = New System.Windows.Forms.Button()
        Me.txtNArration = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cmbAction = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.dgDownloadData = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblBalance = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblSafai = New System.Windows.Forms.Label()
        Me.lblArogy = New System.Windows.Forms.Label()
        Me.lblDiwa = New System.Windows.Forms.Label()
        Me.lblGhar = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblNormalPani = New System.Windows.Forms.Label()
        Me.lblSpecialPani = New System.Windows.Forms.Label()
        Me.lblTotalPendingTax = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblPaidTax = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblBhogvatdarName = New System.Windows.Forms.Label()
        Me.lblPropName = New System.Windows.Forms.Label()
        Me.lblPropNo = New System.Windows.Forms.Label()
        Me.lblSrNo = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.btnDownloadData = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tblPropDetails = New System.Windows.Forms.TabPage()
        Me.lblVillageID = New System.Windows.Forms.Label()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.cmbSal = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dgData = New System.Windows.Forms.DataGridView()
        Me.PROP_LOCALDBID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROP_LOCALDBSRNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROP_PROPNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROP_OWNERNAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROP_MOBNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROP_EMAILID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROP_PHOTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROP_ADHARNUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROP_WIFENAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CB = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnShowImg = New System.Windows.Forms.PictureBox()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbGPDetails = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.btnCloseImg = New System.Windows.Forms.PictureBox()
        Me.pbImage = New System.Windows.Forms.PictureBox()
        Me.txtAcDetails = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtUPIID = New System.Windows.Forms.TextBox()
        Me.btnUpdateData = New System.Windows.Forms.Button()
        Me.txtQRCodePath = New System.Windows.Forms.TextBox()
        Me.txtMobileNumber = New System.Windows.Forms.TextBox()
        Me.txtContactPersonNAme = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblLocalDBID = New System.Windows.Forms.Label()
        Me.lblSal = New System.Windows.Forms.Label()
        Me.lblReceiptNo = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.tblDownloadData.SuspendLayout()
        CType(Me.dgDownloadData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblPropDetails.SuspendLayout()
        CType(Me.dgData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbGPDetails.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.btnCloseImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tblDownloadData)
        Me.TabControl1.Controls.Add(Me.tblPropDetails)
        Me.TabControl1.Controls.Add(Me.tbGPDetails)
        Me.TabControl1.Location = New System.Drawing.Point(0, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1078, 637)
        Me.TabControl1.TabIndex = 114
        '
        'tblDownloadData
        '
        Me.tblDownloadData.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.tblDownloadData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tblDownloadData.Controls.Add(Me.lnkScreenshot)
        Me.tblDownloadData.Controls.Add(Me.btnUpdateTransaction)
        Me.tblDownloadData.Controls.Add(Me.txtNArration)
        Me.tblDownloadData.Controls.Add(Me.Panel4)
        Me.tblDownloadData.Controls.Add(Me.Label41)
        Me.tblDownloadData.Controls.Add(Me.Label40)
        Me.tblDownloadData.Controls.Add(Me.cmbAction)
        Me.tblDownloadData.Controls.Add(Me.Label29)
        Me.tblDownloadData.Controls.Add(Me.Label28)
        Me.tblDownloadData.Controls.Add(Me.dgDownloadData)
        Me.tblDownloadData.Controls.Add(Me.TableLayoutPanel2)
        Me.tblDownloadData.Controls.Add(Me.TableLayoutPanel1)
        Me.tblDownloadData.Controls.Add(Me.Panel3)
        Me.tblDownloadData.Controls.Add(Me.PictureBox3)
        Me.tblDownloadData.Controls.Add(Me.btnDownloadData)
        Me.tblDownloadData.Controls.Add(Me.Label11)
        Me.tblDownloadData.Location = New System.Drawing.Point(4, 22)
        Me.tblDownloadData.Name = "tblDownloadData"
        Me.tblDownloadData.Padding = New System.Windows.Forms.Padding(3)
        Me.tblDownloadData.Size = New System.Drawing.Size(1070, 611)
        Me.tblDownloadData.TabIndex = 2
        Me.tblDownloadData.Text = "Download Data"
        Me.tblDownloadData.UseVisualStyleBackColor = True
        '
        'lnkScreenshot
        '
        Me.lnkScreenshot.AutoSize = True
        Me.lnkScreenshot.Location = New System.Drawing.Point(817, 554)
        Me.lnkScreenshot.Name = "lnkScreenshot"
        Me.lnkScreenshot.Size = New System.Drawing.Size(94, 13)
        Me.lnkScreenshot.TabIndex = 144
        Me.lnkScreenshot.TabStop = True
        Me.lnkScreenshot.Text = "पेमेंट स्क्रीनशॉट बघा"
        '
        'btnUpdateTransaction
        '
        Me.btnUpdateTransaction.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpdateTransaction.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateTransaction.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnUpdateTransaction.Location = New System.Drawing.Point(817, 572)
        Me.btnUpdateTransaction.Name = "btnUpdateTransaction"
        Me.btnUpdateTransaction.Size = New System.Drawing.Size(246, 32)
        Me.btnUpdateTransaction.TabIndex = 143
        Me.btnUpdateTransaction.Text = "Update Transaction"
        Me.btnUpdateTransaction.UseVisualStyleBackColor = False
        '
        'txtNArration
        '
        Me.txtNArration.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNArration.Location = New System.Drawing.Point(814, 490)
        Me.txtNArration.Multiline = True
        Me.txtNArration.Name = "txtNArration"
        Me.txtNArration.Size = New System.Drawing.Size(253, 55)
        Me.txtNArration.TabIndex = 142
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(810, 442)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(259, 3)
        Me.Panel4.TabIndex = 141
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Purple
        Me.Label41.Location = New System.Drawing.Point(815, 470)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(79, 15)
        Me.Label41.TabIndex = 140
        Me.Label41.Text = "Narration : "
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(815, 448)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(89, 15)
        Me.Label40.TabIndex = 139
        Me.Label40.Text = "Take Action :"
        '
        'cmbAction
        '
        Me.cmbAction.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAction.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmbAction.FormattingEnabled = True
        Me.cmbAction.Items.AddRange(New Object() {"APPROVE", "REJECT"})
        Me.cmbAction.Location = New System.Drawing.Point(905, 448)
        Me.cmbAction.Name = "cmbAction"
        Me.cmbAction.Size = New System.Drawing.Size(157, 23)
        Me.cmbAction.TabIndex = 138
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(811, 191)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(256, 19)
        Me.Label29.TabIndex = 137
        Me.Label29.Text = "एकूण थकीत कराचा तपशील "
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(811, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(257, 19)
        Me.Label28.TabIndex = 136
        Me.Label28.Text = "मालमत्ता धारक माहिती"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgDownloadData
        '
        Me.dgDownloadData.AllowUserToAddRows = False
        Me.dgDownloadData.AllowUserToDeleteRows = False
        Me.dgDownloadData.AllowUserToResizeRows = False
        Me.dgDownloadData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgDownloadData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgDownloadData.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDownloadData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgDownloadData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDownloadData.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgDownloadData.EnableHeadersVisualStyles = False
        Me.dgDownloadData.GridColor = System.Drawing.Color.Black
        Me.dgDownloadData.Location = New System.Drawing.Point(8, 29)
        Me.dgDownloadData.Name = "dgDownloadData"
        Me.dgDownloadData.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDownloadData.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgDownloadData.RowHeadersVisible = False
        Me.dgDownloadData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDownloadData.Size = New System.Drawing.Size(802, 576)
        Me.dgDownloadData.StandardTab = True
        Me.dgDownloadData.TabIndex = 122
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.AliceBlue
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.24701!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.75299!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label39, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.lblBalance, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label32, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSafai, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblArogy, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDiwa, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblGhar, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label27, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label30, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label31, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblNormalPani, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSpecialPani, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotalPendingTax, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label36, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.lblPaidTax, 1, 7)
        Me.TableLayoutPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(811, 211)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 9
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11037!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.1137!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.1137!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(256, 230)
        Me.TableLayoutPanel2.TabIndex = 135
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(4, 201)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(90, 28)
        Me.Label39.TabIndex = 149
        Me.Label39.Text = "बाकी कर :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBalance
        '
        Me.lblBalance.AutoSize = True
        Me.lblBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBalance.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBalance.Location = New System.Drawing.Point(101, 201)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(151, 28)
        Me.lblBalance.TabIndex = 148
        Me.lblBalance.Text = "--"
        Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(4, 151)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(90, 24)
        Me.Label32.TabIndex = 142
        Me.Label32.Text = "एकुण थकीत कर :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSafai
        '
        Me.lblSafai.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSafai.Location = New System.Drawing.Point(101, 76)
        Me.lblSafai.Name = "lblSafai"
        Me.lblSafai.Size = New System.Drawing.Size(151, 24)
        Me.lblSafai.TabIndex = 138
        Me.lblSafai.Text = "--"
        Me.lblSafai.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblArogy
        '
        Me.lblArogy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblArogy.Location = New System.Drawing.Point(101, 51)
        Me.lblArogy.Name = "lblArogy"
        Me.lblArogy.Size = New System.Drawing.Size(151, 24)
        Me.lblArogy.TabIndex = 137
        Me.lblArogy.Text = "--"
        Me.lblArogy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDiwa
        '
        Me.lblDiwa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiwa.Location = New System.Drawing.Point(101, 26)
        Me.lblDiwa.Name = "lblDiwa"
        Me.lblDiwa.Size = New System.Drawing.Size(151, 24)
        Me.lblDiwa.TabIndex = 136
        Me.lblDiwa.Text = "--"
        Me.lblDiwa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGhar
        '
        Me.lblGhar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGhar.Location = New System.Drawing.Point(101, 1)
        Me.lblGhar.Name = "lblGhar"
        Me.lblGhar.Size = New System.Drawing.Size(151, 24)
        Me.lblGhar.TabIndex = 135
        Me.lblGhar.Text = "--"
        Me.lblGhar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 24)
        Me.Label17.TabIndex = 130
        Me.Label17.Text = "घरकर : "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 24)
        Me.Label18.TabIndex = 133
        Me.Label18.Text = "दिवाकर :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(4, 51)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 24)
        Me.Label26.TabIndex = 134
        Me.Label26.Text = "आरोग्यकर :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(4, 76)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(90, 24)
        Me.Label27.TabIndex = 128
        Me.Label27.Text = "सफाई कर :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(4, 101)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 24)
        Me.Label30.TabIndex = 139
        Me.Label30.Text = "सा.पाणीकर :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(4, 126)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 24)
        Me.Label31.TabIndex = 141
        Me.Label31.Text = "वि.पाणीकर :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNormalPani
        '
        Me.lblNormalPani.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNormalPani.Location = New System.Drawing.Point(101, 101)
        Me.lblNormalPani.Name = "lblNormalPani"
        Me.lblNormalPani.Size = New System.Drawing.Size(151, 24)
        Me.lblNormalPani.TabIndex = 143
        Me.lblNormalPani.Text = "--"
        Me.lblNormalPani.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSpecialPani
        '
        Me.lblSpecialPani.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSpecialPani.Location = New System.Drawing.Point(101, 126)
        Me.lblSpecialPani.Name = "lblSpecialPani"
        Me.lblSpecialPani.Size = New System.Drawing.Size(151, 24)
        Me.lblSpecialPani.TabIndex = 144
        Me.lblSpecialPani.Text = "--"
        Me.lblSpecialPani.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalPendingTax
        '
        Me.lblTotalPendingTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTotalPendingTax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotalPendingTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPendingTax.Location = New System.Drawing.Point(101, 151)
        Me.lblTotalPendingTax.Name = "lblTotalPendingTax"
        Me.lblTotalPendingTax.Size = New System.Drawing.Size(151, 24)
        Me.lblTotalPendingTax.TabIndex = 145
        Me.lblTotalPendingTax.Text = "--"
        Me.lblTotalPendingTax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(4, 176)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(90, 24)
        Me.Label36.TabIndex = 146
        Me.Label36.Text = "भरलेला कर :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPaidTax
        '
        Me.lblPaidTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPaidTax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPaidTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaidTax.Location = New System.Drawing.Point(101, 176)
        Me.lblPaidTax.Name = "lblPaidTax"
        Me.lblPaidTax.Size = New System.Drawing.Size(151, 24)
        Me.lblPaidTax.TabIndex = 147
        Me.lblPaidTax.Text = "--"
        Me.lblPaidTax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.AliceBlue
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.24701!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.75299!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblBhogvatdarName, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPropName, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPropNo, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSrNo, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 3)
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(811, 90)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(256, 100)
        Me.TableLayoutPanel1.TabIndex = 134
        '
        'lblBhogvatdarName
        '
        Me.lblBhogvatdarName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBhogvatdarName.Location = New System.Drawing.Point(101, 73)
        Me.lblBhogvatdarName.Name = "lblBhogvatdarName"
        Me.lblBhogvatdarName.Size = New System.Drawing.Size(151, 26)
        Me.lblBhogvatdarName.TabIndex = 138
        Me.lblBhogvatdarName.Text = "--"
        Me.lblBhogvatdarName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPropName
        '
        Me.lblPropName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPropName.Location = New System.Drawing.Point(101, 49)
        Me.lblPropName.Name = "lblPropName"
        Me.lblPropName.Size = New System.Drawing.Size(151, 23)
        Me.lblPropName.TabIndex = 137
        Me.lblPropName.Text = "--"
        Me.lblPropName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPropNo
        '
        Me.lblPropNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPropNo.Location = New System.Drawing.Point(101, 25)
        Me.lblPropNo.Name = "lblPropNo"
        Me.lblPropNo.Size = New System.Drawing.Size(151, 23)
        Me.lblPropNo.TabIndex = 136
        Me.lblPropNo.Text = "--"
        Me.lblPropNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSrNo
        '
        Me.lblSrNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSrNo.Location = New System.Drawing.Point(101, 1)
        Me.lblSrNo.Name = "lblSrNo"
        Me.lblSrNo.Size = New System.Drawing.Size(151, 23)
        Me.lblSrNo.TabIndex = 135
        Me.lblSrNo.Text = "--"
        Me.lblSrNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 23)
        Me.Label19.TabIndex = 130
        Me.Label19.Text = "अनु क्रमांक : "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 23)
        Me.Label20.TabIndex = 133
        Me.Label20.Text = "मा. क्रमांक :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 23)
        Me.Label21.TabIndex = 134
        Me.Label21.Text = "मा. धारक नाव : "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 26)
        Me.Label15.TabIndex = 128
        Me.Label15.Text = "भोगवटदार नाव :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(810, 66)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(260, 3)
        Me.Panel3.TabIndex = 125
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(927, 29)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(91, 34)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 124
        Me.PictureBox3.TabStop = False
        '
        'btnDownloadData
        '
        Me.btnDownloadData.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDownloadData.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownloadData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDownloadData.Location = New System.Drawing.Point(813, 29)
        Me.btnDownloadData.Name = "btnDownloadData"
        Me.btnDownloadData.Size = New System.Drawing.Size(106, 34)
        Me.btnDownloadData.TabIndex = 123
        Me.btnDownloadData.Text = "डाऊनलोड डाटा"
        Me.btnDownloadData.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(1064, 23)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "ऑनलाईन पेमेंट संबंधी माहिती डाऊनलोड करणे"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tblPropDetails
        '
        Me.tblPropDetails.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.tblPropDetails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tblPropDetails.Controls.Add(Me.lblVillageID)
        Me.tblPropDetails.Controls.Add(Me.btnUpload)
        Me.tblPropDetails.Controls.Add(Me.cmbSal)
        Me.tblPropDetails.Controls.Add(Me.Label9)
        Me.tblPropDetails.Controls.Add(Me.Label7)
        Me.tblPropDetails.Controls.Add(Me.dgData)
        Me.tblPropDetails.Controls.Add(Me.PictureBox1)
        Me.tblPropDetails.Controls.Add(Me.Panel2)
        Me.tblPropDetails.Controls.Add(Me.btnShowImg)
        Me.tblPropDetails.Controls.Add(Me.cmbVillage)
        Me.tblPropDetails.Controls.Add(Me.Label6)
        Me.tblPropDetails.Location = New System.Drawing.Point(4, 22)
        Me.tblPropDetails.Name = "tblPropDetails"
        Me.tblPropDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.tblPropDetails.Size = New System.Drawing.Size(1070, 611)
        Me.tblPropDetails.TabIndex = 1
        Me.tblPropDetails.Text = "Upload Data"
        Me.tblPropDetails.UseVisualStyleBackColor = True
        '
        'lblVillageID
        '
        Me.lblVillageID.AutoSize = True
        Me.lblVillageID.Location = New System.Drawing.Point(926, 42)
        Me.lblVillageID.Name = "lblVillageID"
        Me.lblVillageID.Size = New System.Drawing.Size(13, 13)
        Me.lblVillageID.TabIndex = 123
        Me.lblVillageID.Text = "0"
        Me.lblVillageID.Visible = False
        '
        'btnUpload
        '
        Me.btnUpload.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnUpload.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpload.Location = New System.Drawing.Point(979, 86)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(88, 82)
        Me.btnUpload.TabIndex = 118
        Me.btnUpload.Text = "अपलोड डाटा"
        Me.btnUpload.UseVisualStyleBackColor = False
        '
        'cmbSal
        '
        Me.cmbSal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSal.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSal.FormattingEnabled = True
        Me.cmbSal.Location = New System.Drawing.Point(207, 39)
        Me.cmbSal.Name = "cmbSal"
        Me.cmbSal.Size = New System.Drawing.Size(158, 28)
        Me.cmbSal.TabIndex = 122
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(105, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 21)
        Me.Label9.TabIndex = 121
        Me.Label9.Text = "साल निवडा :"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1064, 23)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "ऑनलाईन पेमेंट सुविधे साठी माहती अपलोड आर्थिक वर्षानुसार  करणे"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgData
        '
        Me.dgData.AllowUserToAddRows = False
        Me.dgData.AllowUserToDeleteRows = False
        Me.dgData.AllowUserToResizeRows = False
        Me.dgData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgData.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PROP_LOCALDBID, Me.PROP_LOCALDBSRNO, Me.PROP_PROPNO, Me.PROP_OWNERNAME, Me.PROP_MOBNO, Me.PROP_EMAILID, Me.PROP_PHOTO, Me.PROP_ADHARNUMBER, Me.PROP_WIFENAME, Me.CB})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgData.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgData.EnableHeadersVisualStyles = False
        Me.dgData.GridColor = System.Drawing.Color.Black
        Me.dgData.Location = New System.Drawing.Point(10, 86)
        Me.dgData.Name = "dgData"
        Me.dgData.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgData.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.dgData.RowHeadersVisible = False
        Me.dgData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgData.Size = New System.Drawing.Size(957, 519)
        Me.dgData.StandardTab = True
        Me.dgData.TabIndex = 119
        '
        'PROP_LOCALDBID
        '
        Me.PROP_LOCALDBID.HeaderText = "DBID"
        Me.PROP_LOCALDBID.Name = "PROP_LOCALDBID"
        Me.PROP_LOCALDBID.ReadOnly = True
        '
        'PROP_LOCALDBSRNO
        '
        Me.PROP_LOCALDBSRNO.HeaderText = "SR NO"
        Me.PROP_LOCALDBSRNO.Name = "PROP_LOCALDBSRNO"
        Me.PROP_LOCALDBSRNO.ReadOnly = True
        '
        'PROP_PROPNO
        '
        Me.PROP_PROPNO.HeaderText = "PROP NO"
        Me.PROP_PROPNO.Name = "PROP_PROPNO"
        Me.PROP_PROPNO.ReadOnly = True
        '
        'PROP_OWNERNAME
        '
        Me.PROP_OWNERNAME.HeaderText = "NAME"
        Me.PROP_OWNERNAME.Name = "PROP_OWNERNAME"
        Me.PROP_OWNERNAME.ReadOnly = True
        '
        'PROP_MOBNO
        '
        Me.PROP_MOBNO.HeaderText = "MOBILE NO"
        Me.PROP_MOBNO.Name = "PROP_MOBNO"
        Me.PROP_MOBNO.ReadOnly = True
        '
        'PROP_EMAILID
        '
        Me.PROP_EMAILID.HeaderText = "EMAILID"
        Me.PROP_EMAILID.Name = "PROP_EMAILID"
        Me.PROP_EMAILID.ReadOnly = True
        '
        'PROP_PHOTO
        '
        Me.PROP_PHOTO.HeaderText = "PHOTO"
        Me.PROP_PHOTO.Name = "PROP_PHOTO"
        Me.PROP_PHOTO.ReadOnly = True
        '
        'PROP_ADHARNUMBER
        '
        Me.PROP_ADHARNUMBER.HeaderText = "ADHAR NO"
        Me.PROP_ADHARNUMBER.Name = "PROP_ADHARNUMBER"
        Me.PROP_ADHARNUMBER.ReadOnly = True
        '
        'PROP_WIFENAME
        '
        Me.PROP_WIFENAME.HeaderText = "WIFE NAME"
        Me.PROP_WIFENAME.Name = "PROP_WIFENAME"
        Me.PROP_WIFENAME.ReadOnly = True
        '
        'CB
        '
        Me.CB.HeaderText = "Y/N"
        Me.CB.Name = "CB"
        Me.CB.ReadOnly = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(802, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 118
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(1, 77)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1066, 2)
        Me.Panel2.TabIndex = 117
        '
        'btnShowImg
        '
        Me.btnShowImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowImg.Image = CType(resources.GetObject("btnShowImg.Image"), System.Drawing.Image)
        Me.btnShowImg.Location = New System.Drawing.Point(709, 37)
        Me.btnShowImg.Name = "btnShowImg"
        Me.btnShowImg.Size = New System.Drawing.Size(87, 34)
        Me.btnShowImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnShowImg.TabIndex = 116
        Me.btnShowImg.TabStop = False
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(478, 39)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(225, 28)
        Me.cmbVillage.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(379, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 21)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "गाव निवडा :"
        '
        'tbGPDetails
        '
        Me.tbGPDetails.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.tbGPDetails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tbGPDetails.Controls.Add(Me.Panel1)
        Me.tbGPDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGPDetails.Location = New System.Drawing.Point(4, 22)
        Me.tbGPDetails.Name = "tbGPDetails"
        Me.tbGPDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.tbGPDetails.Size = New System.Drawing.Size(1070, 611)
        Me.tbGPDetails.TabIndex = 0
        Me.tbGPDetails.Text = "GP Details"
        Me.tbGPDetails.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.btnBrowse)
        Me.Panel1.Controls.Add(Me.btnCloseImg)
        Me.Panel1.Controls.Add(Me.pbImage)
        Me.Panel1.Controls.Add(Me.txtAcDetails)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtUPIID)
        Me.Panel1.Controls.Add(Me.btnUpdateData)
        Me.Panel1.Controls.Add(Me.txtQRCodePath)
        Me.Panel1.Controls.Add(Me.txtMobileNumber)
        Me.Panel1.Controls.Add(Me.txtContactPersonNAme)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1064, 361)
        Me.Panel1.TabIndex = 114
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(1062, 23)
        Me.Label10.TabIndex = 121
        Me.Label10.Text = "ऑनलाईन पेमेंट सुविधे साठी ग्रा.प. ची माहिती अपलोड करणे"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Location = New System.Drawing.Point(671, 15)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(3, 350)
        Me.Panel6.TabIndex = 123
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Location = New System.Drawing.Point(560, 22)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(3, 350)
        Me.Panel5.TabIndex = 122
        '
        'btnBrowse
        '
        Me.btnBrowse.BackColor = System.Drawing.Color.White
        Me.btnBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.Location = New System.Drawing.Point(395, 154)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(94, 50)
        Me.btnBrowse.TabIndex = 117
        Me.btnBrowse.Text = "Browse QR Code Image"
        Me.btnBrowse.UseVisualStyleBackColor = False
        '
        'btnCloseImg
        '
        Me.btnCloseImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCloseImg.Image = CType(resources.GetObject("btnCloseImg.Image"), System.Drawing.Image)
        Me.btnCloseImg.Location = New System.Drawing.Point(566, 81)
        Me.btnCloseImg.Name = "btnCloseImg"
        Me.btnCloseImg.Size = New System.Drawing.Size(99, 46)
        Me.btnCloseImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCloseImg.TabIndex = 116
        Me.btnCloseImg.TabStop = False
        '
        'pbImage
        '
        Me.pbImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbImage.Location = New System.Drawing.Point(205, 133)
        Me.pbImage.Name = "pbImage"
        Me.pbImage.Size = New System.Drawing.Size(130, 92)
        Me.pbImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbImage.TabIndex = 116
        Me.pbImage.TabStop = False
        '
        'txtAcDetails
        '
        Me.txtAcDetails.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcDetails.Location = New System.Drawing.Point(205, 268)
        Me.txtAcDetails.Multiline = True
        Me.txtAcDetails.Name = "txtAcDetails"
        Me.txtAcDetails.Size = New System.Drawing.Size(344, 74)
        Me.txtAcDetails.TabIndex = 115
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 269)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 21)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "ACCOUNT DETAILS :"
        '
        'txtUPIID
        '
        Me.txtUPIID.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUPIID.Location = New System.Drawing.Point(205, 231)
        Me.txtUPIID.Name = "txtUPIID"
        Me.txtUPIID.Size = New System.Drawing.Size(344, 29)
        Me.txtUPIID.TabIndex = 113
        '
        'btnUpdateData
        '
        Me.btnUpdateData.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpdateData.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateData.ForeColor = System.Drawing.Color.Navy
        Me.btnUpdateData.Location = New System.Drawing.Point(566, 28)
        Me.btnUpdateData.Name = "btnUpdateData"
        Me.btnUpdateData.Size = New System.Drawing.Size(99, 46)
        Me.btnUpdateData.TabIndex = 112
        Me.btnUpdateData.Text = "Update Data"
        Me.btnUpdateData.UseVisualStyleBackColor = False
        '
        'txtQRCodePath
        '
        Me.txtQRCodePath.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQRCodePath.Location = New System.Drawing.Point(205, 98)
        Me.txtQRCodePath.Name = "txtQRCodePath"
        Me.txtQRCodePath.Size = New System.Drawing.Size(344, 29)
        Me.txtQRCodePath.TabIndex = 111
        '
        'txtMobileNumber
        '
        Me.txtMobileNumber.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNumber.Location = New System.Drawing.Point(205, 63)
        Me.txtMobileNumber.Name = "txtMobileNumber"
        Me.txtMobileNumber.Size = New System.Drawing.Size(185, 29)
        Me.txtMobileNumber.TabIndex = 110
        '
        'txtContactPersonNAme
        '
        Me.txtContactPersonNAme.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactPersonNAme.Location = New System.Drawing.Point(205, 28)
        Me.txtContactPersonNAme.Name = "txtContactPersonNAme"
        Me.txtContactPersonNAme.Size = New System.Drawing.Size(344, 29)
        Me.txtContactPersonNAme.TabIndex = 109
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 21)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "UPI ID : "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 21)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "Q R Code Image :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 21)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Mobile Number :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(201, 21)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Contact Person Name : "
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.PictureBox2)
        Me.Panel17.Controls.Add(Me.Label8)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1074, 45)
        Me.Panel17.TabIndex = 117
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.EGramsevakPro.My.Resources.Resources.UpdateDB1
        Me.PictureBox2.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(55, 41)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(146, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(605, 43)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "ऑनलाईन कर संबंधी माहिती अपलोड व डाऊनलोड करणे"
        '
        'lblLocalDBID
        '
        Me.lblLocalDBID.AutoSize = True
        Me.lblLocalDBID.Location = New System.Drawing.Point(1084, 298)
        Me.lblLocalDBID.Name = "lblLocalDBID"
        Me.lblLocalDBID.Size = New System.Drawing.Size(13, 13)
        Me.lblLocalDBID.TabIndex = 118
        Me.lblLocalDBID.Text = "--"
        Me.lblLocalDBID.Visible = False
        '
        'lblSal
        '
        Me.lblSal.AutoSize = True
        Me.lblSal.Location = New System.Drawing.Point(1084, 318)
        Me.lblSal.Name = "lblSal"
        Me.lblSal.Size = New System.Drawing.Size(13, 13)
        Me.lblSal.TabIndex = 119
        Me.lblSal.Text = "--"
        Me.lblSal.Visible = False
        '
        'lblReceiptNo
        '
        Me.lblReceiptNo.AutoSize = True
        Me.lblReceiptNo.Location = New System.Drawing.Point(1084, 343)
        Me.lblReceiptNo.Name = "lblReceiptNo"
        Me.lblReceiptNo.Size = New System.Drawing.Size(13, 13)
        Me.lblReceiptNo.TabIndex = 120
        Me.lblReceiptNo.Text = "--"
        Me.lblReceiptNo.Visible = False
        '
        'frmUpdateOnlineDB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1074, 689)
        Me.Controls.Add(Me.lblReceiptNo)
        Me.Controls.Add(Me.lblSal)
        Me.Controls.Add(Me.lblLocalDBID)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdateOnlineDB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TabControl1.ResumeLayout(False)
        Me.tblDownloadData.ResumeLayout(False)
        Me.tblDownloadData.PerformLayout()
        CType(Me.dgDownloadData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblPropDetails.ResumeLayout(False)
        Me.tblPropDetails.PerformLayout()
        CType(Me.dgData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbGPDetails.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.btnCloseImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
