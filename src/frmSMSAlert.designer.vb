<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSMSAlert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSMSAlert))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCloseImg = New System.Windows.Forms.PictureBox()
        Me.btnShowImg = New System.Windows.Forms.PictureBox()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.ColID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMalmattaNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColMobileNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotalTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSMSSTatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnAddSMS = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.lstNames = New System.Windows.Forms.ListBox()
        Me.PNLsms = New System.Windows.Forms.Panel()
        Me.btnSendSMSImg = New System.Windows.Forms.PictureBox()
        Me.btnAddSMSImg = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSendSMS = New System.Windows.Forms.Button()
        Me.lblTotalCharactors = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSMSBody = New System.Windows.Forms.TextBox()
        Me.rdOtherSMS = New System.Windows.Forms.RadioButton()
        Me.rdTaxSuchna = New System.Windows.Forms.RadioButton()
        Me.lblSMSPreview = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.btnCloseImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNLsms.SuspendLayout()
        CType(Me.btnSendSMSImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAddSMSImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnCloseImg)
        Me.Panel1.Controls.Add(Me.btnShowImg)
        Me.Panel1.Controls.Add(Me.dg)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.cmbVillage)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.btnAddSMS)
        Me.Panel1.Location = New System.Drawing.Point(9, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(658, 683)
        Me.Panel1.TabIndex = 0
        '
        'btnCloseImg
        '
        Me.btnCloseImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCloseImg.Image = CType(resources.GetObject("btnCloseImg.Image"), System.Drawing.Image)
        Me.btnCloseImg.Location = New System.Drawing.Point(548, 5)
        Me.btnCloseImg.Name = "btnCloseImg"
        Me.btnCloseImg.Size = New System.Drawing.Size(80, 34)
        Me.btnCloseImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCloseImg.TabIndex = 112
        Me.btnCloseImg.TabStop = False
        '
        'btnShowImg
        '
        Me.btnShowImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowImg.Image = CType(resources.GetObject("btnShowImg.Image"), System.Drawing.Image)
        Me.btnShowImg.Location = New System.Drawing.Point(462, 5)
        Me.btnShowImg.Name = "btnShowImg"
        Me.btnShowImg.Size = New System.Drawing.Size(80, 34)
        Me.btnShowImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnShowImg.TabIndex = 111
        Me.btnShowImg.TabStop = False
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dg.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dg.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColID, Me.ColSR, Me.ColName, Me.colMalmattaNo, Me.ColMobileNumber, Me.colTotalTax, Me.colSMS, Me.colSMSSTatus})
        Me.dg.EnableHeadersVisualStyles = False
        Me.dg.Location = New System.Drawing.Point(3, 50)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.dg.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(650, 591)
        Me.dg.TabIndex = 33
        '
        'ColID
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.ColID.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColID.HeaderText = "DBID"
        Me.ColID.Name = "ColID"
        Me.ColID.ReadOnly = True
        '
        'ColSR
        '
        Me.ColSR.HeaderText = "धारक क्र."
        Me.ColSR.Name = "ColSR"
        Me.ColSR.ReadOnly = True
        '
        'ColName
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColName.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColName.HeaderText = "मा. धारकाचे नाव"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        '
        'colMalmattaNo
        '
        Me.colMalmattaNo.HeaderText = "मालमत्ता क्र."
        Me.colMalmattaNo.Name = "colMalmattaNo"
        Me.colMalmattaNo.ReadOnly = True
        '
        'ColMobileNumber
        '
        Me.ColMobileNumber.HeaderText = "मोबाईल नंबर"
        Me.ColMobileNumber.Name = "ColMobileNumber"
        Me.ColMobileNumber.ReadOnly = True
        '
        'colTotalTax
        '
        Me.colTotalTax.HeaderText = "एकूण कर"
        Me.colTotalTax.Name = "colTotalTax"
        Me.colTotalTax.ReadOnly = True
        '
        'colSMS
        '
        Me.colSMS.HeaderText = "एस एम एस"
        Me.colSMS.Name = "colSMS"
        Me.colSMS.ReadOnly = True
        '
        'colSMSSTatus
        '
        Me.colSMSSTatus.HeaderText = "स्टेट्स"
        Me.colSMSSTatus.Name = "colSMSSTatus"
        Me.colSMSSTatus.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.Location = New System.Drawing.Point(1, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(656, 2)
        Me.Panel2.TabIndex = 14
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(138, 7)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(313, 28)
        Me.cmbVillage.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 21)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "गाव / मोहोल्ला :"
        '
        'btnAddSMS
        '
        Me.btnAddSMS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddSMS.Location = New System.Drawing.Point(483, 309)
        Me.btnAddSMS.Name = "btnAddSMS"
        Me.btnAddSMS.Size = New System.Drawing.Size(158, 28)
        Me.btnAddSMS.TabIndex = 18
        Me.btnAddSMS.Text = "संदेश समाविष्ट करा"
        Me.btnAddSMS.UseVisualStyleBackColor = False
        Me.btnAddSMS.Visible = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(586, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(66, 27)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "बंद करा"
        Me.btnClose.UseVisualStyleBackColor = False
        Me.btnClose.Visible = False
        '
        'btnShow
        '
        Me.btnShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.Location = New System.Drawing.Point(514, 8)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(66, 28)
        Me.btnShow.TabIndex = 16
        Me.btnShow.Text = "दाखवा"
        Me.btnShow.UseVisualStyleBackColor = False
        Me.btnShow.Visible = False
        '
        'lstNames
        '
        Me.lstNames.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNames.FormattingEnabled = True
        Me.lstNames.ItemHeight = 16
        Me.lstNames.Location = New System.Drawing.Point(574, 10)
        Me.lstNames.Name = "lstNames"
        Me.lstNames.Size = New System.Drawing.Size(167, 4)
        Me.lstNames.TabIndex = 1
        Me.lstNames.Visible = False
        '
        'PNLsms
        '
        Me.PNLsms.BackColor = System.Drawing.Color.Transparent
        Me.PNLsms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNLsms.Controls.Add(Me.btnSendSMSImg)
        Me.PNLsms.Controls.Add(Me.btnAddSMSImg)
        Me.PNLsms.Controls.Add(Me.Label2)
        Me.PNLsms.Controls.Add(Me.btnSendSMS)
        Me.PNLsms.Controls.Add(Me.lblTotalCharactors)
        Me.PNLsms.Controls.Add(Me.Label3)
        Me.PNLsms.Controls.Add(Me.txtSMSBody)
        Me.PNLsms.Controls.Add(Me.rdOtherSMS)
        Me.PNLsms.Controls.Add(Me.rdTaxSuchna)
        Me.PNLsms.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PNLsms.Location = New System.Drawing.Point(669, 86)
        Me.PNLsms.Name = "PNLsms"
        Me.PNLsms.Size = New System.Drawing.Size(375, 315)
        Me.PNLsms.TabIndex = 2
        '
        'btnSendSMSImg
        '
        Me.btnSendSMSImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendSMSImg.Image = CType(resources.GetObject("btnSendSMSImg.Image"), System.Drawing.Image)
        Me.btnSendSMSImg.Location = New System.Drawing.Point(139, 252)
        Me.btnSendSMSImg.Name = "btnSendSMSImg"
        Me.btnSendSMSImg.Size = New System.Drawing.Size(135, 53)
        Me.btnSendSMSImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSendSMSImg.TabIndex = 113
        Me.btnSendSMSImg.TabStop = False
        '
        'btnAddSMSImg
        '
        Me.btnAddSMSImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddSMSImg.Image = CType(resources.GetObject("btnAddSMSImg.Image"), System.Drawing.Image)
        Me.btnAddSMSImg.Location = New System.Drawing.Point(7, 212)
        Me.btnAddSMSImg.Name = "btnAddSMSImg"
        Me.btnAddSMSImg.Size = New System.Drawing.Size(135, 34)
        Me.btnAddSMSImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnAddSMSImg.TabIndex = 112
        Me.btnAddSMSImg.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(375, 25)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "या ठिकाणी एस एम एस निवडा"
        '
        'btnSendSMS
        '
        Me.btnSendSMS.BackColor = System.Drawing.Color.White
        Me.btnSendSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSMS.Location = New System.Drawing.Point(374, 317)
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.Size = New System.Drawing.Size(192, 49)
        Me.btnSendSMS.TabIndex = 19
        Me.btnSendSMS.Text = "संदेश पाठवा"
        Me.btnSendSMS.UseVisualStyleBackColor = False
        Me.btnSendSMS.Visible = False
        '
        'lblTotalCharactors
        '
        Me.lblTotalCharactors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalCharactors.Location = New System.Drawing.Point(323, 213)
        Me.lblTotalCharactors.Name = "lblTotalCharactors"
        Me.lblTotalCharactors.Size = New System.Drawing.Size(45, 18)
        Me.lblTotalCharactors.TabIndex = 20
        Me.lblTotalCharactors.Text = "0"
        Me.lblTotalCharactors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(231, 209)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 21)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "एकूण शब्द :"
        '
        'txtSMSBody
        '
        Me.txtSMSBody.Location = New System.Drawing.Point(5, 84)
        Me.txtSMSBody.Multiline = True
        Me.txtSMSBody.Name = "txtSMSBody"
        Me.txtSMSBody.Size = New System.Drawing.Size(363, 122)
        Me.txtSMSBody.TabIndex = 17
        '
        'rdOtherSMS
        '
        Me.rdOtherSMS.AutoSize = True
        Me.rdOtherSMS.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdOtherSMS.Location = New System.Drawing.Point(6, 53)
        Me.rdOtherSMS.Name = "rdOtherSMS"
        Me.rdOtherSMS.Size = New System.Drawing.Size(95, 25)
        Me.rdOtherSMS.TabIndex = 16
        Me.rdOtherSMS.TabStop = True
        Me.rdOtherSMS.Text = "इतर संदेश"
        Me.rdOtherSMS.UseVisualStyleBackColor = True
        '
        'rdTaxSuchna
        '
        Me.rdTaxSuchna.AutoSize = True
        Me.rdTaxSuchna.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdTaxSuchna.Location = New System.Drawing.Point(5, 29)
        Me.rdTaxSuchna.Name = "rdTaxSuchna"
        Me.rdTaxSuchna.Size = New System.Drawing.Size(221, 25)
        Me.rdTaxSuchna.TabIndex = 15
        Me.rdTaxSuchna.TabStop = True
        Me.rdTaxSuchna.Text = "कर वसुली बाबत सूचना संदेश "
        Me.rdTaxSuchna.UseVisualStyleBackColor = True
        '
        'lblSMSPreview
        '
        Me.lblSMSPreview.BackColor = System.Drawing.Color.White
        Me.lblSMSPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSMSPreview.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMSPreview.Location = New System.Drawing.Point(671, 404)
        Me.lblSMSPreview.Name = "lblSMSPreview"
        Me.lblSMSPreview.Size = New System.Drawing.Size(371, 165)
        Me.lblSMSPreview.TabIndex = 15
        Me.lblSMSPreview.Text = "--"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(671, 574)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(369, 107)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "महत्वाची सूचना : एस एम एस पाठविणे साठी इंटरनेट सुरु असणे आवश्यक आहे."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(669, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(376, 81)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label8)
        Me.Panel17.Controls.Add(Me.btnClose)
        Me.Panel17.Controls.Add(Me.btnShow)
        Me.Panel17.Location = New System.Drawing.Point(11, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(656, 35)
        Me.Panel17.TabIndex = 106
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(1, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(365, 28)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "SMS ALERT "
        '
        'frmSMSAlert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1050, 696)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblSMSPreview)
        Me.Controls.Add(Me.PNLsms)
        Me.Controls.Add(Me.lstNames)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmSMSAlert"
        Me.Text = "मालमत्ता धारक मास्टर"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.btnCloseImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNLsms.ResumeLayout(False)
        Me.PNLsms.PerformLayout()
        CType(Me.btnSendSMSImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAddSMSImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmbVillage As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents lstNames As System.Windows.Forms.ListBox
    Friend WithEvents PNLsms As System.Windows.Forms.Panel
    Friend WithEvents btnAddSMS As System.Windows.Forms.Button
    Friend WithEvents txtSMSBody As System.Windows.Forms.TextBox
    Friend WithEvents rdOtherSMS As System.Windows.Forms.RadioButton
    Friend WithEvents rdTaxSuchna As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSendSMS As System.Windows.Forms.Button
    Friend WithEvents lblTotalCharactors As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSMSPreview As System.Windows.Forms.Label
    Friend WithEvents ColID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMalmattaNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColMobileNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTotalTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSMS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSMSSTatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnCloseImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnShowImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnAddSMSImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnSendSMSImg As System.Windows.Forms.PictureBox
End Class
