<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNamuna7Pavti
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNamuna7Pavti))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPropNo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtDate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.txtName = New System.Windows.Forms.ComboBox()
        Me.txtSrNo = New System.Windows.Forms.ComboBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.lblBhogwatdarName = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbPaymentReason = New System.Windows.Forms.ComboBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnDeleteImg = New System.Windows.Forms.PictureBox()
        Me.btnNewImg = New System.Windows.Forms.PictureBox()
        Me.btnPrintGharImg = New System.Windows.Forms.PictureBox()
        Me.btnExitImg = New System.Windows.Forms.PictureBox()
        Me.btnSaveGharImg = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtID = New System.Windows.Forms.ComboBox()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblTotalRecords = New System.Windows.Forms.Label()
        Me.dgReceipts = New System.Windows.Forms.DataGridView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnShowAll = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtToDate = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dtFromDate = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.txtBookNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblRowIndex = New System.Windows.Forms.Label()
        Me.lblSql = New System.Windows.Forms.Label()
        Me.txtReceiptNo = New System.Windows.Forms.TextBox()
        Me.Panel17.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.btnDeleteImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNewImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintGharImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSaveGharImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.dgReceipts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(4, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(203, 36)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "नमुना ७ पावती"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(-6, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(563, 2)
        Me.Panel1.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(-5, 357)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(667, 2)
        Me.Panel2.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "नाव  व अनु क्रमांक निवडा"
        '
        'txtPropNo
        '
        Me.txtPropNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropNo.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPropNo.Location = New System.Drawing.Point(506, 309)
        Me.txtPropNo.Name = "txtPropNo"
        Me.txtPropNo.Size = New System.Drawing.Size(153, 45)
        Me.txtPropNo.TabIndex = 18
        Me.txtPropNo.Text = "-"
        Me.txtPropNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(504, 286)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 20)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "मालमत्ता क्र. :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(376, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 20)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "दिनांक :"
        '
        'dtDate
        '
        Me.dtDate.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDate.CustomFormat = "dd/MM/yyyy"
        Me.dtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtDate.Location = New System.Drawing.Point(438, 52)
        Me.dtDate.Name = "dtDate"
        Me.dtDate.Size = New System.Drawing.Size(112, 26)
        Me.dtDate.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 21)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "पा. क्र. :"
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label6)
        Me.Panel17.Location = New System.Drawing.Point(0, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(556, 41)
        Me.Panel17.TabIndex = 129
        '
        'txtName
        '
        Me.txtName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtName.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.FormattingEnabled = True
        Me.txtName.ItemHeight = 17
        Me.txtName.Items.AddRange(New Object() {"सामान्य पणीकर", "घरघुती नळ", "व्यावसायिक नळ", "कारस पात्र नसलेली इमारत"})
        Me.txtName.Location = New System.Drawing.Point(4, 154)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(531, 136)
        Me.txtName.TabIndex = 4
        '
        'txtSrNo
        '
        Me.txtSrNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtSrNo.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSrNo.FormattingEnabled = True
        Me.txtSrNo.ItemHeight = 17
        Me.txtSrNo.Items.AddRange(New Object() {"सामान्य पणीकर", "घरघुती नळ", "व्यावसायिक नळ", "कारस पात्र नसलेली इमारत"})
        Me.txtSrNo.Location = New System.Drawing.Point(536, 154)
        Me.txtSrNo.Name = "txtSrNo"
        Me.txtSrNo.Size = New System.Drawing.Size(121, 136)
        Me.txtSrNo.TabIndex = 163
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel15.Location = New System.Drawing.Point(4, 89)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(658, 2)
        Me.Panel15.TabIndex = 164
        '
        'lblBhogwatdarName
        '
        Me.lblBhogwatdarName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBhogwatdarName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBhogwatdarName.Location = New System.Drawing.Point(2, 309)
        Me.lblBhogwatdarName.Name = "lblBhogwatdarName"
        Me.lblBhogwatdarName.Size = New System.Drawing.Size(497, 45)
        Me.lblBhogwatdarName.TabIndex = 166
        Me.lblBhogwatdarName.Text = "-"
        Me.lblBhogwatdarName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 286)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 20)
        Me.Label4.TabIndex = 165
        Me.Label4.Text = "भोगवटदाराचे नाव : "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 363)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 20)
        Me.Label2.TabIndex = 167
        Me.Label2.Text = "यांचे कडून खालील कारणास्तव "
        '
        'cmbPaymentReason
        '
        Me.cmbPaymentReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbPaymentReason.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPaymentReason.FormattingEnabled = True
        Me.cmbPaymentReason.ItemHeight = 17
        Me.cmbPaymentReason.Location = New System.Drawing.Point(4, 389)
        Me.cmbPaymentReason.Name = "cmbPaymentReason"
        Me.cmbPaymentReason.Size = New System.Drawing.Size(653, 136)
        Me.cmbPaymentReason.TabIndex = 5
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAmount.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(152, 531)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(188, 29)
        Me.txtAmount.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 534)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 20)
        Me.Label5.TabIndex = 170
        Me.Label5.Text = "घेतलेली रक्कम रुपये :"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.btnDeleteImg)
        Me.Panel3.Controls.Add(Me.btnNewImg)
        Me.Panel3.Controls.Add(Me.btnPrintGharImg)
        Me.Panel3.Controls.Add(Me.btnExitImg)
        Me.Panel3.Controls.Add(Me.btnSaveGharImg)
        Me.Panel3.Location = New System.Drawing.Point(99, 577)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(559, 58)
        Me.Panel3.TabIndex = 171
        '
        'btnDeleteImg
        '
        Me.btnDeleteImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteImg.Image = CType(resources.GetObject("btnDeleteImg.Image"), System.Drawing.Image)
        Me.btnDeleteImg.Location = New System.Drawing.Point(342, 9)
        Me.btnDeleteImg.Name = "btnDeleteImg"
        Me.btnDeleteImg.Size = New System.Drawing.Size(97, 41)
        Me.btnDeleteImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnDeleteImg.TabIndex = 133
        Me.btnDeleteImg.TabStop = False
        '
        'btnNewImg
        '
        Me.btnNewImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewImg.Image = CType(resources.GetObject("btnNewImg.Image"), System.Drawing.Image)
        Me.btnNewImg.Location = New System.Drawing.Point(9, 9)
        Me.btnNewImg.Name = "btnNewImg"
        Me.btnNewImg.Size = New System.Drawing.Size(97, 41)
        Me.btnNewImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnNewImg.TabIndex = 132
        Me.btnNewImg.TabStop = False
        '
        'btnPrintGharImg
        '
        Me.btnPrintGharImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintGharImg.Image = CType(resources.GetObject("btnPrintGharImg.Image"), System.Drawing.Image)
        Me.btnPrintGharImg.Location = New System.Drawing.Point(232, 9)
        Me.btnPrintGharImg.Name = "btnPrintGharImg"
        Me.btnPrintGharImg.Size = New System.Drawing.Size(97, 41)
        Me.btnPrintGharImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintGharImg.TabIndex = 130
        Me.btnPrintGharImg.TabStop = False
        '
        'btnExitImg
        '
        Me.btnExitImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExitImg.Image = CType(resources.GetObject("btnExitImg.Image"), System.Drawing.Image)
        Me.btnExitImg.Location = New System.Drawing.Point(450, 8)
        Me.btnExitImg.Name = "btnExitImg"
        Me.btnExitImg.Size = New System.Drawing.Size(97, 41)
        Me.btnExitImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExitImg.TabIndex = 131
        Me.btnExitImg.TabStop = False
        '
        'btnSaveGharImg
        '
        Me.btnSaveGharImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveGharImg.Image = CType(resources.GetObject("btnSaveGharImg.Image"), System.Drawing.Image)
        Me.btnSaveGharImg.Location = New System.Drawing.Point(123, 9)
        Me.btnSaveGharImg.Name = "btnSaveGharImg"
        Me.btnSaveGharImg.Size = New System.Drawing.Size(97, 41)
        Me.btnSaveGharImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSaveGharImg.TabIndex = 129
        Me.btnSaveGharImg.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.ReceiptImage1
        Me.PictureBox1.Location = New System.Drawing.Point(557, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 88)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 172
        Me.PictureBox1.TabStop = False
        '
        'txtID
        '
        Me.txtID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtID.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.FormattingEnabled = True
        Me.txtID.ItemHeight = 17
        Me.txtID.Items.AddRange(New Object() {"सामान्य पणीकर", "घरघुती नळ", "व्यावसायिक नळ", "कारस पात्र नसलेली इमारत"})
        Me.txtID.Location = New System.Drawing.Point(9, 605)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(121, 136)
        Me.txtID.TabIndex = 173
        Me.txtID.Visible = False
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(172, 99)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(371, 25)
        Me.cmbVillage.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(2, 102)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(164, 20)
        Me.Label10.TabIndex = 175
        Me.Label10.Text = "गाव / मोहोल्ला निवडा :"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblTotalRecords)
        Me.Panel4.Controls.Add(Me.dgReceipts)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.btnShowAll)
        Me.Panel4.Controls.Add(Me.btnShow)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.dtToDate)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.dtFromDate)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(663, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(325, 662)
        Me.Panel4.TabIndex = 176
        '
        'lblTotalRecords
        '
        Me.lblTotalRecords.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalRecords.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRecords.Location = New System.Drawing.Point(5, 633)
        Me.lblTotalRecords.Name = "lblTotalRecords"
        Me.lblTotalRecords.Size = New System.Drawing.Size(318, 20)
        Me.lblTotalRecords.TabIndex = 167
        Me.lblTotalRecords.Text = "--"
        Me.lblTotalRecords.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgReceipts
        '
        Me.dgReceipts.AllowUserToAddRows = False
        Me.dgReceipts.AllowUserToDeleteRows = False
        Me.dgReceipts.AllowUserToResizeRows = False
        Me.dgReceipts.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgReceipts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgReceipts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgReceipts.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgReceipts.Location = New System.Drawing.Point(3, 153)
        Me.dgReceipts.Name = "dgReceipts"
        Me.dgReceipts.ReadOnly = True
        Me.dgReceipts.RowHeadersVisible = False
        Me.dgReceipts.Size = New System.Drawing.Size(320, 476)
        Me.dgReceipts.TabIndex = 166
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(2, 150)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(324, 2)
        Me.Panel5.TabIndex = 165
        '
        'btnShowAll
        '
        Me.btnShowAll.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowAll.ForeColor = System.Drawing.Color.Purple
        Me.btnShowAll.Location = New System.Drawing.Point(171, 108)
        Me.btnShowAll.Name = "btnShowAll"
        Me.btnShowAll.Size = New System.Drawing.Size(112, 36)
        Me.btnShowAll.TabIndex = 28
        Me.btnShowAll.Text = "पूर्ण दाखवा "
        Me.btnShowAll.UseVisualStyleBackColor = True
        '
        'btnShow
        '
        Me.btnShow.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.ForeColor = System.Drawing.Color.Navy
        Me.btnShow.Location = New System.Drawing.Point(48, 108)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(112, 36)
        Me.btnShow.TabIndex = 27
        Me.btnShow.Text = "दाखवा "
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(229, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 20)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "पर्यंत"
        '
        'dtToDate
        '
        Me.dtToDate.CustomFormat = "dd/MM/yyyy"
        Me.dtToDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtToDate.Location = New System.Drawing.Point(111, 77)
        Me.dtToDate.Name = "dtToDate"
        Me.dtToDate.Size = New System.Drawing.Size(112, 21)
        Me.dtToDate.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(49, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 20)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "दिनांक :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(229, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 20)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "पासून"
        '
        'dtFromDate
        '
        Me.dtFromDate.CustomFormat = "dd/MM/yyyy"
        Me.dtFromDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtFromDate.Location = New System.Drawing.Point(111, 50)
        Me.dtFromDate.Name = "dtFromDate"
        Me.dtFromDate.Size = New System.Drawing.Size(112, 21)
        Me.dtFromDate.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(49, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "दिनांक :"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(323, 43)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "मागील नमुना ७ पावती"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblID
        '
        Me.lblID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblID.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.Location = New System.Drawing.Point(567, 102)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(94, 24)
        Me.lblID.TabIndex = 177
        Me.lblID.Text = "001"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblID.Visible = False
        '
        'txtBookNo
        '
        Me.txtBookNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBookNo.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBookNo.Location = New System.Drawing.Point(263, 55)
        Me.txtBookNo.Name = "txtBookNo"
        Me.txtBookNo.Size = New System.Drawing.Size(94, 29)
        Me.txtBookNo.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(174, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 21)
        Me.Label15.TabIndex = 179
        Me.Label15.Text = "पा. बु. क्र. :"
        '
        'lblRowIndex
        '
        Me.lblRowIndex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRowIndex.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRowIndex.Location = New System.Drawing.Point(568, 130)
        Me.lblRowIndex.Name = "lblRowIndex"
        Me.lblRowIndex.Size = New System.Drawing.Size(94, 24)
        Me.lblRowIndex.TabIndex = 180
        Me.lblRowIndex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRowIndex.Visible = False
        '
        'lblSql
        '
        Me.lblSql.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSql.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSql.Location = New System.Drawing.Point(524, 536)
        Me.lblSql.Name = "lblSql"
        Me.lblSql.Size = New System.Drawing.Size(94, 24)
        Me.lblSql.TabIndex = 181
        Me.lblSql.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSql.Visible = False
        '
        'txtReceiptNo
        '
        Me.txtReceiptNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtReceiptNo.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiptNo.Location = New System.Drawing.Point(65, 54)
        Me.txtReceiptNo.Name = "txtReceiptNo"
        Me.txtReceiptNo.Size = New System.Drawing.Size(94, 29)
        Me.txtReceiptNo.TabIndex = 182
        '
        'FrmNamuna7Pavti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(990, 640)
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Controls.Add(Me.lblSql)
        Me.Controls.Add(Me.lblRowIndex)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtBookNo)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmbVillage)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.cmbPaymentReason)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblBhogwatdarName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.txtSrNo)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtDate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPropNo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmNamuna7Pavti"
        Me.Text = " "
        Me.Panel17.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.btnDeleteImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNewImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintGharImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSaveGharImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dgReceipts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPropNo As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.ComboBox
    Friend WithEvents txtSrNo As System.Windows.Forms.ComboBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents lblBhogwatdarName As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbPaymentReason As System.Windows.Forms.ComboBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnPrintGharImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnExitImg As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtID As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVillage As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnNewImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnSaveGharImg As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnShowAll As System.Windows.Forms.Button
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dtToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dtFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgReceipts As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblTotalRecords As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents txtBookNo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnDeleteImg As System.Windows.Forms.PictureBox
    Friend WithEvents lblRowIndex As System.Windows.Forms.Label
    Friend WithEvents lblSql As System.Windows.Forms.Label
    Friend WithEvents txtReceiptNo As System.Windows.Forms.TextBox
End Class
