<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModifyNamuna8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModifyNamuna8))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.lblTotalRecords = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnShowData = New System.Windows.Forms.Button()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlWater2 = New System.Windows.Forms.Panel()
        Me.lblPanikar2 = New System.Windows.Forms.Label()
        Me.cmbWaterConnection1 = New System.Windows.Forms.ComboBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.pnlWater1 = New System.Windows.Forms.Panel()
        Me.lblPanikar1 = New System.Windows.Forms.Label()
        Me.cmbWaterConnection = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.cbWater2 = New System.Windows.Forms.CheckBox()
        Me.cbWater1 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.pnlNoTax = New System.Windows.Forms.Panel()
        Me.cbNoTax = New System.Windows.Forms.CheckBox()
        Me.pnlToiletkar = New System.Windows.Forms.Panel()
        Me.cbToiletKar = New System.Windows.Forms.CheckBox()
        Me.pnlSafaikar = New System.Windows.Forms.Panel()
        Me.cbSafaiKar = New System.Windows.Forms.CheckBox()
        Me.pnlDiwakar = New System.Windows.Forms.Panel()
        Me.cbDiwakar = New System.Windows.Forms.CheckBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.cbNotaxEnable = New System.Windows.Forms.CheckBox()
        Me.cbToiletkarEnable = New System.Windows.Forms.CheckBox()
        Me.cbSafaikarEnable = New System.Windows.Forms.CheckBox()
        Me.cbDiwakarEnable = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlGharkul = New System.Windows.Forms.Panel()
        Me.cmbGharkul = New System.Windows.Forms.ComboBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.pnlToilet = New System.Windows.Forms.Panel()
        Me.cmbLatrin = New System.Windows.Forms.ComboBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.cbGharkul = New System.Windows.Forms.CheckBox()
        Me.cbToilet = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlWater2.SuspendLayout()
        Me.pnlWater1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnlNoTax.SuspendLayout()
        Me.pnlToiletkar.SuspendLayout()
        Me.pnlSafaikar.SuspendLayout()
        Me.pnlDiwakar.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlGharkul.SuspendLayout()
        Me.pnlToilet.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label1)
        Me.Panel17.Controls.Add(Me.PictureBox23)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1510, 55)
        Me.Panel17.TabIndex = 101
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial Unicode MS", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(60, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1448, 53)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "नमुना ८ मधे बदल करणे"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox23
        '
        Me.PictureBox23.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox23.Image = My.Resources.Resources.ReceiptImage1
        Me.PictureBox23.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(60, 53)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 105
        Me.PictureBox23.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.dg1)
        Me.Panel1.Controls.Add(Me.lblTotalRecords)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(850, 748)
        Me.Panel1.TabIndex = 102
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        Me.dg1.AllowUserToResizeColumns = False
        Me.dg1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dg1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.DefaultCellStyle = DataGridViewCellStyle3
        Me.dg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg1.EnableHeadersVisualStyles = False
        Me.dg1.GridColor = System.Drawing.Color.Black
        Me.dg1.Location = New System.Drawing.Point(0, 75)
        Me.dg1.MultiSelect = False
        Me.dg1.Name = "dg1"
        Me.dg1.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.dg1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(848, 648)
        Me.dg1.TabIndex = 74
        '
        'lblTotalRecords
        '
        Me.lblTotalRecords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalRecords.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblTotalRecords.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRecords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTotalRecords.Location = New System.Drawing.Point(0, 723)
        Me.lblTotalRecords.Name = "lblTotalRecords"
        Me.lblTotalRecords.Size = New System.Drawing.Size(848, 23)
        Me.lblTotalRecords.TabIndex = 73
        Me.lblTotalRecords.Text = "--"
        Me.lblTotalRecords.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BackgroundImage = My.Resources.Resources.bg6
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btnShowData)
        Me.Panel2.Controls.Add(Me.cmbVillage)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(848, 75)
        Me.Panel2.TabIndex = 71
        '
        'btnShowData
        '
        Me.btnShowData.BackgroundImage = My.Resources.Resources.bg6
        Me.btnShowData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowData.FlatAppearance.BorderSize = 2
        Me.btnShowData.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnShowData.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowData.ForeColor = System.Drawing.Color.Navy
        Me.btnShowData.Location = New System.Drawing.Point(436, 33)
        Me.btnShowData.Name = "btnShowData"
        Me.btnShowData.Size = New System.Drawing.Size(137, 35)
        Me.btnShowData.TabIndex = 16
        Me.btnShowData.Text = "माहिती दाखवा"
        Me.btnShowData.UseVisualStyleBackColor = True
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(161, 37)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(269, 28)
        Me.cmbVillage.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Kruti Dev 016", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 25)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "xko @ eksgkYyk %"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(846, 29)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "नमुना ८ मध्ये बदल करणे साठी  गाव / मोहोल्ला निवडा"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(607, 29)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "ज्या ठिकाणी बदल करणे आहे तो चेकबॉक्स मार्क करा व बदल करा "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(607, 10)
        Me.Label5.TabIndex = 5
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlWater2)
        Me.GroupBox1.Controls.Add(Me.pnlWater1)
        Me.GroupBox1.Controls.Add(Me.Panel8)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(607, 102)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "सामान्य व विशेष पाणीकर"
        '
        'pnlWater2
        '
        Me.pnlWater2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWater2.Controls.Add(Me.lblPanikar2)
        Me.pnlWater2.Controls.Add(Me.cmbWaterConnection1)
        Me.pnlWater2.Controls.Add(Me.Label155)
        Me.pnlWater2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlWater2.Location = New System.Drawing.Point(24, 60)
        Me.pnlWater2.Name = "pnlWater2"
        Me.pnlWater2.Size = New System.Drawing.Size(580, 39)
        Me.pnlWater2.TabIndex = 9
        '
        'lblPanikar2
        '
        Me.lblPanikar2.Location = New System.Drawing.Point(313, 2)
        Me.lblPanikar2.Name = "lblPanikar2"
        Me.lblPanikar2.Size = New System.Drawing.Size(102, 35)
        Me.lblPanikar2.TabIndex = 174
        Me.lblPanikar2.Text = "...."
        Me.lblPanikar2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbWaterConnection1
        '
        Me.cmbWaterConnection1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWaterConnection1.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWaterConnection1.FormattingEnabled = True
        Me.cmbWaterConnection1.ItemHeight = 16
        Me.cmbWaterConnection1.Items.AddRange(New Object() {"सामान्य पाणीकर", "घरघुती नळ", "व्यावसायिक नळ", "करास पात्र नसलेली इमारत", "सामान्य पाणीकर १ ते ३०० चौ फु.", "सामान्य पाणीकर ३०१ ते ७०० चौ फु.", "सामान्य पाणीकर ७०० चौ फु. वरील"})
        Me.cmbWaterConnection1.Location = New System.Drawing.Point(151, 6)
        Me.cmbWaterConnection1.Name = "cmbWaterConnection1"
        Me.cmbWaterConnection1.Size = New System.Drawing.Size(146, 24)
        Me.cmbWaterConnection1.TabIndex = 172
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(43, 10)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(102, 18)
        Me.Label155.TabIndex = 173
        Me.Label155.Text = "पाणी सुविधा २ :"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlWater1
        '
        Me.pnlWater1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWater1.Controls.Add(Me.lblPanikar1)
        Me.pnlWater1.Controls.Add(Me.cmbWaterConnection)
        Me.pnlWater1.Controls.Add(Me.Label20)
        Me.pnlWater1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlWater1.Location = New System.Drawing.Point(24, 21)
        Me.pnlWater1.Name = "pnlWater1"
        Me.pnlWater1.Size = New System.Drawing.Size(580, 39)
        Me.pnlWater1.TabIndex = 8
        '
        'lblPanikar1
        '
        Me.lblPanikar1.Location = New System.Drawing.Point(313, 1)
        Me.lblPanikar1.Name = "lblPanikar1"
        Me.lblPanikar1.Size = New System.Drawing.Size(102, 35)
        Me.lblPanikar1.TabIndex = 172
        Me.lblPanikar1.Text = "...."
        Me.lblPanikar1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbWaterConnection
        '
        Me.cmbWaterConnection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWaterConnection.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWaterConnection.FormattingEnabled = True
        Me.cmbWaterConnection.ItemHeight = 16
        Me.cmbWaterConnection.Items.AddRange(New Object() {"सामान्य पाणीकर", "घरघुती नळ", "व्यावसायिक नळ", "करास पात्र नसलेली इमारत", "सामान्य पाणीकर १ ते ३०० चौ फु.", "सामान्य पाणीकर ३०१ ते ७०० चौ फु.", "सामान्य पाणीकर ७०० चौ फु. वरील"})
        Me.cmbWaterConnection.Location = New System.Drawing.Point(151, 8)
        Me.cmbWaterConnection.Name = "cmbWaterConnection"
        Me.cmbWaterConnection.Size = New System.Drawing.Size(146, 24)
        Me.cmbWaterConnection.TabIndex = 170
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(43, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 18)
        Me.Label20.TabIndex = 171
        Me.Label20.Text = "पाणी सुविधा १ :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.cbWater2)
        Me.Panel8.Controls.Add(Me.cbWater1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel8.Location = New System.Drawing.Point(3, 21)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(21, 78)
        Me.Panel8.TabIndex = 3
        '
        'cbWater2
        '
        Me.cbWater2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbWater2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbWater2.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbWater2.Location = New System.Drawing.Point(0, 39)
        Me.cbWater2.Name = "cbWater2"
        Me.cbWater2.Size = New System.Drawing.Size(19, 39)
        Me.cbWater2.TabIndex = 3
        Me.cbWater2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbWater2.UseVisualStyleBackColor = False
        '
        'cbWater1
        '
        Me.cbWater1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbWater1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbWater1.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbWater1.Location = New System.Drawing.Point(0, 0)
        Me.cbWater1.Name = "cbWater1"
        Me.cbWater1.Size = New System.Drawing.Size(19, 39)
        Me.cbWater1.TabIndex = 2
        Me.cbWater1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbWater1.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel15)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(850, 55)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(609, 748)
        Me.Panel3.TabIndex = 103
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.btnClose)
        Me.Panel15.Controls.Add(Me.btnSave)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(0, 453)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(607, 72)
        Me.Panel15.TabIndex = 173
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.BackgroundImage = My.Resources.Resources.mdi_bg1
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderSize = 2
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClose.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Navy
        Me.btnClose.Location = New System.Drawing.Point(315, 9)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(200, 50)
        Me.btnClose.TabIndex = 18
        Me.btnClose.Text = "बंद करा"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.BackgroundImage = My.Resources.Resources.bg6
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatAppearance.BorderSize = 2
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSave.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Navy
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(74, 9)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(200, 50)
        Me.btnSave.TabIndex = 17
        Me.btnSave.Text = "सेव्ह करा"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(0, 443)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(607, 10)
        Me.Label8.TabIndex = 172
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.pnlNoTax)
        Me.GroupBox3.Controls.Add(Me.pnlToiletkar)
        Me.GroupBox3.Controls.Add(Me.pnlSafaikar)
        Me.GroupBox3.Controls.Add(Me.pnlDiwakar)
        Me.GroupBox3.Controls.Add(Me.Panel12)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 263)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(607, 180)
        Me.GroupBox3.TabIndex = 171
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "इतर कर"
        '
        'pnlNoTax
        '
        Me.pnlNoTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNoTax.Controls.Add(Me.cbNoTax)
        Me.pnlNoTax.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNoTax.Location = New System.Drawing.Point(24, 138)
        Me.pnlNoTax.Name = "pnlNoTax"
        Me.pnlNoTax.Size = New System.Drawing.Size(580, 39)
        Me.pnlNoTax.TabIndex = 11
        '
        'cbNoTax
        '
        Me.cbNoTax.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNoTax.Location = New System.Drawing.Point(152, 3)
        Me.cbNoTax.Name = "cbNoTax"
        Me.cbNoTax.Size = New System.Drawing.Size(251, 31)
        Me.cbNoTax.TabIndex = 170
        Me.cbNoTax.Text = "कर लागू नाही"
        Me.cbNoTax.UseVisualStyleBackColor = True
        '
        'pnlToiletkar
        '
        Me.pnlToiletkar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlToiletkar.Controls.Add(Me.cbToiletKar)
        Me.pnlToiletkar.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlToiletkar.Location = New System.Drawing.Point(24, 99)
        Me.pnlToiletkar.Name = "pnlToiletkar"
        Me.pnlToiletkar.Size = New System.Drawing.Size(580, 39)
        Me.pnlToiletkar.TabIndex = 10
        '
        'cbToiletKar
        '
        Me.cbToiletKar.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbToiletKar.Location = New System.Drawing.Point(152, 3)
        Me.cbToiletKar.Name = "cbToiletKar"
        Me.cbToiletKar.Size = New System.Drawing.Size(251, 33)
        Me.cbToiletKar.TabIndex = 172
        Me.cbToiletKar.Text = "शौचालय कर लावा"
        Me.cbToiletKar.UseVisualStyleBackColor = True
        '
        'pnlSafaikar
        '
        Me.pnlSafaikar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSafaikar.Controls.Add(Me.cbSafaiKar)
        Me.pnlSafaikar.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSafaikar.Location = New System.Drawing.Point(24, 60)
        Me.pnlSafaikar.Name = "pnlSafaikar"
        Me.pnlSafaikar.Size = New System.Drawing.Size(580, 39)
        Me.pnlSafaikar.TabIndex = 9
        '
        'cbSafaiKar
        '
        Me.cbSafaiKar.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSafaiKar.Location = New System.Drawing.Point(152, 3)
        Me.cbSafaiKar.Name = "cbSafaiKar"
        Me.cbSafaiKar.Size = New System.Drawing.Size(251, 33)
        Me.cbSafaiKar.TabIndex = 171
        Me.cbSafaiKar.Text = "सफाई कर लावा"
        Me.cbSafaiKar.UseVisualStyleBackColor = True
        '
        'pnlDiwakar
        '
        Me.pnlDiwakar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDiwakar.Controls.Add(Me.cbDiwakar)
        Me.pnlDiwakar.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDiwakar.Location = New System.Drawing.Point(24, 21)
        Me.pnlDiwakar.Name = "pnlDiwakar"
        Me.pnlDiwakar.Size = New System.Drawing.Size(580, 39)
        Me.pnlDiwakar.TabIndex = 8
        '
        'cbDiwakar
        '
        Me.cbDiwakar.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDiwakar.Location = New System.Drawing.Point(152, 3)
        Me.cbDiwakar.Name = "cbDiwakar"
        Me.cbDiwakar.Size = New System.Drawing.Size(251, 33)
        Me.cbDiwakar.TabIndex = 173
        Me.cbDiwakar.Text = "दिवा / आरोग्य कर काढा"
        Me.cbDiwakar.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.cbNotaxEnable)
        Me.Panel12.Controls.Add(Me.cbToiletkarEnable)
        Me.Panel12.Controls.Add(Me.cbSafaikarEnable)
        Me.Panel12.Controls.Add(Me.cbDiwakarEnable)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(3, 21)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(21, 156)
        Me.Panel12.TabIndex = 3
        '
        'cbNotaxEnable
        '
        Me.cbNotaxEnable.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbNotaxEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbNotaxEnable.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbNotaxEnable.Location = New System.Drawing.Point(0, 117)
        Me.cbNotaxEnable.Name = "cbNotaxEnable"
        Me.cbNotaxEnable.Size = New System.Drawing.Size(19, 39)
        Me.cbNotaxEnable.TabIndex = 6
        Me.cbNotaxEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbNotaxEnable.UseVisualStyleBackColor = False
        '
        'cbToiletkarEnable
        '
        Me.cbToiletkarEnable.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbToiletkarEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbToiletkarEnable.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbToiletkarEnable.Location = New System.Drawing.Point(0, 78)
        Me.cbToiletkarEnable.Name = "cbToiletkarEnable"
        Me.cbToiletkarEnable.Size = New System.Drawing.Size(19, 39)
        Me.cbToiletkarEnable.TabIndex = 4
        Me.cbToiletkarEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbToiletkarEnable.UseVisualStyleBackColor = False
        '
        'cbSafaikarEnable
        '
        Me.cbSafaikarEnable.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbSafaikarEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSafaikarEnable.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbSafaikarEnable.Location = New System.Drawing.Point(0, 39)
        Me.cbSafaikarEnable.Name = "cbSafaikarEnable"
        Me.cbSafaikarEnable.Size = New System.Drawing.Size(19, 39)
        Me.cbSafaikarEnable.TabIndex = 3
        Me.cbSafaikarEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSafaikarEnable.UseVisualStyleBackColor = False
        '
        'cbDiwakarEnable
        '
        Me.cbDiwakarEnable.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbDiwakarEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDiwakarEnable.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbDiwakarEnable.Location = New System.Drawing.Point(0, 0)
        Me.cbDiwakarEnable.Name = "cbDiwakarEnable"
        Me.cbDiwakarEnable.Size = New System.Drawing.Size(19, 39)
        Me.cbDiwakarEnable.TabIndex = 2
        Me.cbDiwakarEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbDiwakarEnable.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(0, 253)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(607, 10)
        Me.Label7.TabIndex = 170
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pnlGharkul)
        Me.GroupBox2.Controls.Add(Me.pnlToilet)
        Me.GroupBox2.Controls.Add(Me.Panel9)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(607, 102)
        Me.GroupBox2.TabIndex = 168
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "घरकुल व शौच्चालय कर"
        '
        'pnlGharkul
        '
        Me.pnlGharkul.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGharkul.Controls.Add(Me.cmbGharkul)
        Me.pnlGharkul.Controls.Add(Me.Label152)
        Me.pnlGharkul.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlGharkul.Location = New System.Drawing.Point(24, 60)
        Me.pnlGharkul.Name = "pnlGharkul"
        Me.pnlGharkul.Size = New System.Drawing.Size(580, 39)
        Me.pnlGharkul.TabIndex = 9
        '
        'cmbGharkul
        '
        Me.cmbGharkul.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGharkul.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGharkul.FormattingEnabled = True
        Me.cmbGharkul.Items.AddRange(New Object() {"--", "आहे", "नाही"})
        Me.cmbGharkul.Location = New System.Drawing.Point(151, 7)
        Me.cmbGharkul.Name = "cmbGharkul"
        Me.cmbGharkul.Size = New System.Drawing.Size(146, 25)
        Me.cmbGharkul.TabIndex = 168
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(88, 12)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(57, 18)
        Me.Label152.TabIndex = 169
        Me.Label152.Text = "घरकुल :"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlToilet
        '
        Me.pnlToilet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlToilet.Controls.Add(Me.cmbLatrin)
        Me.pnlToilet.Controls.Add(Me.Label126)
        Me.pnlToilet.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlToilet.Location = New System.Drawing.Point(24, 21)
        Me.pnlToilet.Name = "pnlToilet"
        Me.pnlToilet.Size = New System.Drawing.Size(580, 39)
        Me.pnlToilet.TabIndex = 8
        '
        'cmbLatrin
        '
        Me.cmbLatrin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLatrin.Font = New System.Drawing.Font("Kruti Dev 016", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLatrin.FormattingEnabled = True
        Me.cmbLatrin.Items.AddRange(New Object() {"&&", "vkgs", "ukgh"})
        Me.cmbLatrin.Location = New System.Drawing.Point(151, 7)
        Me.cmbLatrin.Name = "cmbLatrin"
        Me.cmbLatrin.Size = New System.Drawing.Size(146, 25)
        Me.cmbLatrin.TabIndex = 165
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(69, 9)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(76, 18)
        Me.Label126.TabIndex = 166
        Me.Label126.Text = "शौचालय :"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.cbGharkul)
        Me.Panel9.Controls.Add(Me.cbToilet)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(3, 21)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(21, 78)
        Me.Panel9.TabIndex = 3
        '
        'cbGharkul
        '
        Me.cbGharkul.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbGharkul.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbGharkul.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbGharkul.Location = New System.Drawing.Point(0, 39)
        Me.cbGharkul.Name = "cbGharkul"
        Me.cbGharkul.Size = New System.Drawing.Size(19, 39)
        Me.cbGharkul.TabIndex = 3
        Me.cbGharkul.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbGharkul.UseVisualStyleBackColor = False
        '
        'cbToilet
        '
        Me.cbToilet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbToilet.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbToilet.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbToilet.Location = New System.Drawing.Point(0, 0)
        Me.cbToilet.Name = "cbToilet"
        Me.cbToilet.Size = New System.Drawing.Size(19, 39)
        Me.cbToilet.TabIndex = 2
        Me.cbToilet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbToilet.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(0, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(607, 10)
        Me.Label6.TabIndex = 8
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(1459, 55)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(51, 748)
        Me.Panel16.TabIndex = 104
        '
        'frmModifyNamuna8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bg6
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1510, 803)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel17)
        Me.Name = "frmModifyNamuna8"
        Me.Text = "नमुना ८ मधे बदल करणे साठी"
        Me.Panel17.ResumeLayout(False)
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlWater2.ResumeLayout(False)
        Me.pnlWater1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.pnlNoTax.ResumeLayout(False)
        Me.pnlToiletkar.ResumeLayout(False)
        Me.pnlSafaikar.ResumeLayout(False)
        Me.pnlDiwakar.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.pnlGharkul.ResumeLayout(False)
        Me.pnlToilet.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel17 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents dg1 As DataGridView
    Friend WithEvents lblTotalRecords As Label
    Friend WithEvents btnShowData As Button
    Friend WithEvents cmbVillage As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents pnlWater2 As Panel
    Friend WithEvents cmbWaterConnection1 As ComboBox
    Friend WithEvents Label155 As Label
    Friend WithEvents pnlWater1 As Panel
    Friend WithEvents cmbWaterConnection As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents cbWater2 As CheckBox
    Friend WithEvents cbWater1 As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents pnlGharkul As Panel
    Friend WithEvents cmbGharkul As ComboBox
    Friend WithEvents Label152 As Label
    Friend WithEvents pnlToilet As Panel
    Friend WithEvents cmbLatrin As ComboBox
    Friend WithEvents Label126 As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents cbGharkul As CheckBox
    Friend WithEvents cbToilet As CheckBox
    Friend WithEvents Panel15 As Panel
    Friend WithEvents btnClose As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents pnlNoTax As Panel
    Friend WithEvents cbNoTax As CheckBox
    Friend WithEvents pnlToiletkar As Panel
    Friend WithEvents cbToiletKar As CheckBox
    Friend WithEvents pnlSafaikar As Panel
    Friend WithEvents cbSafaiKar As CheckBox
    Friend WithEvents pnlDiwakar As Panel
    Friend WithEvents cbDiwakar As CheckBox
    Friend WithEvents Panel12 As Panel
    Friend WithEvents cbNotaxEnable As CheckBox
    Friend WithEvents cbToiletkarEnable As CheckBox
    Friend WithEvents cbSafaikarEnable As CheckBox
    Friend WithEvents cbDiwakarEnable As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel16 As Panel
    Friend WithEvents lblPanikar2 As Label
    Friend WithEvents lblPanikar1 As Label
End Class
