<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRepGoshwara
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRepGoshwara))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnPrakar2Img = New System.Windows.Forms.PictureBox()
        Me.btnPrakar1Img = New System.Windows.Forms.PictureBox()
        Me.btnCloseImg = New System.Windows.Forms.PictureBox()
        Me.btnShowImg = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtSun2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtSun1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblSqlQuery = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.btnPrint2 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnPrint1 = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbGram = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTaluka = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbDistrict = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.txtTotal = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblPrintSize = New System.Windows.Forms.Label()
        Me.btnPrakar2VisheshImg = New System.Windows.Forms.PictureBox()
        Me.btnPrakar1VisheshImg = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.btnPrakar2Img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrakar1Img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCloseImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrakar2VisheshImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrakar1VisheshImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblPrintSize)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.btnPrakar2VisheshImg)
        Me.Panel1.Controls.Add(Me.btnPrakar1VisheshImg)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.btnPrakar2Img)
        Me.Panel1.Controls.Add(Me.btnPrakar1Img)
        Me.Panel1.Controls.Add(Me.btnCloseImg)
        Me.Panel1.Controls.Add(Me.btnShowImg)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.txtSun2)
        Me.Panel1.Controls.Add(Me.txtSun1)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.lblSqlQuery)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.cmbVillage)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.dt1)
        Me.Panel1.Location = New System.Drawing.Point(4, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(864, 107)
        Me.Panel1.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(-1, 40)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(460, 1)
        Me.Panel4.TabIndex = 120
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(457, -12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(2, 121)
        Me.Panel3.TabIndex = 119
        '
        'btnPrakar2Img
        '
        Me.btnPrakar2Img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrakar2Img.Image = CType(resources.GetObject("btnPrakar2Img.Image"), System.Drawing.Image)
        Me.btnPrakar2Img.Location = New System.Drawing.Point(694, 7)
        Me.btnPrakar2Img.Name = "btnPrakar2Img"
        Me.btnPrakar2Img.Size = New System.Drawing.Size(99, 46)
        Me.btnPrakar2Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrakar2Img.TabIndex = 118
        Me.btnPrakar2Img.TabStop = False
        '
        'btnPrakar1Img
        '
        Me.btnPrakar1Img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrakar1Img.Image = CType(resources.GetObject("btnPrakar1Img.Image"), System.Drawing.Image)
        Me.btnPrakar1Img.Location = New System.Drawing.Point(591, 7)
        Me.btnPrakar1Img.Name = "btnPrakar1Img"
        Me.btnPrakar1Img.Size = New System.Drawing.Size(99, 46)
        Me.btnPrakar1Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrakar1Img.TabIndex = 117
        Me.btnPrakar1Img.TabStop = False
        '
        'btnCloseImg
        '
        Me.btnCloseImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCloseImg.Image = CType(resources.GetObject("btnCloseImg.Image"), System.Drawing.Image)
        Me.btnCloseImg.Location = New System.Drawing.Point(332, 52)
        Me.btnCloseImg.Name = "btnCloseImg"
        Me.btnCloseImg.Size = New System.Drawing.Size(104, 48)
        Me.btnCloseImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCloseImg.TabIndex = 116
        Me.btnCloseImg.TabStop = False
        '
        'btnShowImg
        '
        Me.btnShowImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowImg.Image = CType(resources.GetObject("btnShowImg.Image"), System.Drawing.Image)
        Me.btnShowImg.Location = New System.Drawing.Point(219, 52)
        Me.btnShowImg.Name = "btnShowImg"
        Me.btnShowImg.Size = New System.Drawing.Size(104, 48)
        Me.btnShowImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnShowImg.TabIndex = 115
        Me.btnShowImg.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(299, 11)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 21)
        Me.Label28.TabIndex = 33
        Me.Label28.Text = "ते"
        '
        'txtSun2
        '
        Me.txtSun2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSun2.Location = New System.Drawing.Point(319, 7)
        Me.txtSun2.Mask = "0000-0000"
        Me.txtSun2.Name = "txtSun2"
        Me.txtSun2.Size = New System.Drawing.Size(87, 26)
        Me.txtSun2.TabIndex = 2
        '
        'txtSun1
        '
        Me.txtSun1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSun1.Location = New System.Drawing.Point(215, 7)
        Me.txtSun1.Mask = "0000-0000"
        Me.txtSun1.Name = "txtSun1"
        Me.txtSun1.Size = New System.Drawing.Size(83, 26)
        Me.txtSun1.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(177, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 21)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "सन :"
        '
        'lblSqlQuery
        '
        Me.lblSqlQuery.AutoSize = True
        Me.lblSqlQuery.Location = New System.Drawing.Point(239, 8)
        Me.lblSqlQuery.Name = "lblSqlQuery"
        Me.lblSqlQuery.Size = New System.Drawing.Size(39, 13)
        Me.lblSqlQuery.TabIndex = 29
        Me.lblSqlQuery.Text = "Label4"
        Me.lblSqlQuery.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 21)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "गाव / मोहोल्ला :"
        '
        'cmbVillage
        '
        Me.cmbVillage.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Items.AddRange(New Object() {"lqanj[ksM", "ekGfoghj"})
        Me.cmbVillage.Location = New System.Drawing.Point(4, 71)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(204, 28)
        Me.cmbVillage.TabIndex = 6
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(1, 7)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 21)
        Me.Label50.TabIndex = 23
        Me.Label50.Text = "दिनांक :"
        '
        'dt1
        '
        Me.dt1.CustomFormat = "dd/MM/yyyy"
        Me.dt1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dt1.Location = New System.Drawing.Point(62, 5)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(113, 25)
        Me.dt1.TabIndex = 0
        '
        'btnPrint2
        '
        Me.btnPrint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint2.Location = New System.Drawing.Point(992, 209)
        Me.btnPrint2.Name = "btnPrint2"
        Me.btnPrint2.Size = New System.Drawing.Size(75, 58)
        Me.btnPrint2.TabIndex = 34
        Me.btnPrint2.Text = "प्रिंट प्रकार २"
        Me.btnPrint2.UseVisualStyleBackColor = True
        Me.btnPrint2.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1070, 209)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 58)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "बंद करा"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'btnPrint1
        '
        Me.btnPrint1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint1.Location = New System.Drawing.Point(912, 209)
        Me.btnPrint1.Name = "btnPrint1"
        Me.btnPrint1.Size = New System.Drawing.Size(75, 58)
        Me.btnPrint1.TabIndex = 8
        Me.btnPrint1.Text = "प्रिंट प्रकार १"
        Me.btnPrint1.UseVisualStyleBackColor = True
        Me.btnPrint1.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(831, 209)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 58)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Text = "माहिती दाखवा"
        Me.btnSearch.UseVisualStyleBackColor = False
        Me.btnSearch.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(810, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 20)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "xzkeiapk;r %"
        Me.Label3.Visible = False
        '
        'cmbGram
        '
        Me.cmbGram.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGram.FormattingEnabled = True
        Me.cmbGram.Items.AddRange(New Object() {"lqanj[ksM", "ekGfoghj"})
        Me.cmbGram.Location = New System.Drawing.Point(910, 135)
        Me.cmbGram.Name = "cmbGram"
        Me.cmbGram.Size = New System.Drawing.Size(133, 24)
        Me.cmbGram.TabIndex = 5
        Me.cmbGram.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1090, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "rkyqdk %"
        Me.Label1.Visible = False
        '
        'cmbTaluka
        '
        Me.cmbTaluka.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTaluka.FormattingEnabled = True
        Me.cmbTaluka.Items.AddRange(New Object() {"cqyMk.kk", "fp[kyh", "[kkexko"})
        Me.cmbTaluka.Location = New System.Drawing.Point(1163, 109)
        Me.cmbTaluka.Name = "cmbTaluka"
        Me.cmbTaluka.Size = New System.Drawing.Size(159, 24)
        Me.cmbTaluka.TabIndex = 4
        Me.cmbTaluka.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(843, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 20)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "ftYgk %"
        Me.Label2.Visible = False
        '
        'cmbDistrict
        '
        Me.cmbDistrict.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDistrict.FormattingEnabled = True
        Me.cmbDistrict.Items.AddRange(New Object() {"cqyMk.kk", "okf'ke", ";orekG", "vejkorh"})
        Me.cmbDistrict.Location = New System.Drawing.Point(910, 109)
        Me.cmbDistrict.Name = "cmbDistrict"
        Me.cmbDistrict.Size = New System.Drawing.Size(133, 24)
        Me.cmbDistrict.TabIndex = 3
        Me.cmbDistrict.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.dg1)
        Me.Panel2.Controls.Add(Me.txtTotal)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(4, 115)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(864, 651)
        Me.Panel2.TabIndex = 2
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        Me.dg1.AllowUserToResizeRows = False
        Me.dg1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.DefaultCellStyle = DataGridViewCellStyle2
        Me.dg1.EnableHeadersVisualStyles = False
        Me.dg1.GridColor = System.Drawing.Color.Black
        Me.dg1.Location = New System.Drawing.Point(3, 3)
        Me.dg1.MultiSelect = False
        Me.dg1.Name = "dg1"
        Me.dg1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dg1.RowHeadersVisible = False
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(856, 618)
        Me.dg1.StandardTab = True
        Me.dg1.TabIndex = 32
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(786, 627)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(73, 16)
        Me.txtTotal.TabIndex = 31
        Me.txtTotal.Text = "0.00"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(727, 623)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 21)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "एकूण :"
        '
        'lblPrintSize
        '
        Me.lblPrintSize.AutoSize = True
        Me.lblPrintSize.Location = New System.Drawing.Point(818, 71)
        Me.lblPrintSize.Name = "lblPrintSize"
        Me.lblPrintSize.Size = New System.Drawing.Size(39, 13)
        Me.lblPrintSize.TabIndex = 29
        Me.lblPrintSize.Text = "Label5"
        Me.lblPrintSize.Visible = False
        '
        'btnPrakar2VisheshImg
        '
        Me.btnPrakar2VisheshImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrakar2VisheshImg.Image = CType(resources.GetObject("btnPrakar2VisheshImg.Image"), System.Drawing.Image)
        Me.btnPrakar2VisheshImg.Location = New System.Drawing.Point(694, 60)
        Me.btnPrakar2VisheshImg.Name = "btnPrakar2VisheshImg"
        Me.btnPrakar2VisheshImg.Size = New System.Drawing.Size(99, 46)
        Me.btnPrakar2VisheshImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrakar2VisheshImg.TabIndex = 122
        Me.btnPrakar2VisheshImg.TabStop = False
        '
        'btnPrakar1VisheshImg
        '
        Me.btnPrakar1VisheshImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrakar1VisheshImg.Image = CType(resources.GetObject("btnPrakar1VisheshImg.Image"), System.Drawing.Image)
        Me.btnPrakar1VisheshImg.Location = New System.Drawing.Point(591, 60)
        Me.btnPrakar1VisheshImg.Name = "btnPrakar1VisheshImg"
        Me.btnPrakar1VisheshImg.Size = New System.Drawing.Size(99, 46)
        Me.btnPrakar1VisheshImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrakar1VisheshImg.TabIndex = 121
        Me.btnPrakar1VisheshImg.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(457, 56)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(430, 1)
        Me.Panel5.TabIndex = 123
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(460, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 20)
        Me.Label5.TabIndex = 124
        Me.Label5.Text = "विशेष पाणीकर सह"
        '
        'frmRepGoshwara
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(874, 766)
        Me.Controls.Add(Me.btnPrint2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbDistrict)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmbTaluka)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnPrint1)
        Me.Controls.Add(Me.cmbGram)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSearch)
        Me.Name = "frmRepGoshwara"
        Me.Text = "Goshwara"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.btnPrakar2Img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrakar1Img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCloseImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrakar2VisheshImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrakar1VisheshImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbVillage As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnPrint1 As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbGram As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbTaluka As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblSqlQuery As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtSun2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtSun1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents dg1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblPrintSize As System.Windows.Forms.Label
    Friend WithEvents btnPrint2 As System.Windows.Forms.Button
    Friend WithEvents btnPrakar2Img As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrakar1Img As System.Windows.Forms.PictureBox
    Friend WithEvents btnCloseImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnShowImg As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnPrakar2VisheshImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrakar1VisheshImg As System.Windows.Forms.PictureBox
End Class
