<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNamuna10Receipt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNamuna10Receipt))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.Label()
        Me.txtPropNo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtDate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtReceiptNo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtPendingGhar = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPendingGhar1 = New System.Windows.Forms.TextBox()
        Me.txtChaluGhar1 = New System.Windows.Forms.TextBox()
        Me.txtChaluGhar = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTotalGhar1 = New System.Windows.Forms.TextBox()
        Me.txtTotalGhar = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtTotalDiwa1 = New System.Windows.Forms.TextBox()
        Me.txtTotalDiwa = New System.Windows.Forms.TextBox()
        Me.txtChaluDiwa1 = New System.Windows.Forms.TextBox()
        Me.txtChaluDiwa = New System.Windows.Forms.TextBox()
        Me.txtPendingDiwa1 = New System.Windows.Forms.TextBox()
        Me.txtPendingDiwa = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtTotalArogya1 = New System.Windows.Forms.TextBox()
        Me.txtTotalArogya = New System.Windows.Forms.TextBox()
        Me.txtChaluArogya1 = New System.Windows.Forms.TextBox()
        Me.txtChaluArogya = New System.Windows.Forms.TextBox()
        Me.txtPendingArogya1 = New System.Windows.Forms.TextBox()
        Me.txtPendingArogya = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnSaveGhar = New System.Windows.Forms.Button()
        Me.btnPrintGhar = New System.Windows.Forms.Button()
        Me.txtTotalPani1 = New System.Windows.Forms.TextBox()
        Me.txtTotalPani = New System.Windows.Forms.TextBox()
        Me.txtChaluPani1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtChaluPani = New System.Windows.Forms.TextBox()
        Me.txtPendingPani1 = New System.Windows.Forms.TextBox()
        Me.txtPendingPani = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btnPrintPani = New System.Windows.Forms.Button()
        Me.btnSavePani = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.txtDand1 = New System.Windows.Forms.TextBox()
        Me.txtDand = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.btnPrintGharImg = New System.Windows.Forms.PictureBox()
        Me.btnSaveGharImg = New System.Windows.Forms.PictureBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.btnPrintPaniImg = New System.Windows.Forms.PictureBox()
        Me.btnSavePaniImg = New System.Windows.Forms.PictureBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.btnExitImg = New System.Windows.Forms.PictureBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.btnPrintGharImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSaveGharImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.btnPrintPaniImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSavePaniImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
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
        Me.Label6.Text = "नमुना १० पावती"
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
        Me.Panel2.Location = New System.Drawing.Point(-5, 107)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(568, 2)
        Me.Panel2.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "नाव :"
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(53, 49)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(317, 24)
        Me.txtName.TabIndex = 14
        Me.txtName.Text = "-"
        Me.txtName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPropNo
        '
        Me.txtPropNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropNo.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPropNo.Location = New System.Drawing.Point(107, 80)
        Me.txtPropNo.Name = "txtPropNo"
        Me.txtPropNo.Size = New System.Drawing.Size(105, 24)
        Me.txtPropNo.TabIndex = 18
        Me.txtPropNo.Text = "-"
        Me.txtPropNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 80)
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
        Me.Label8.Location = New System.Drawing.Point(376, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 20)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "दिनांक :"
        '
        'dtDate
        '
        Me.dtDate.CustomFormat = "dd/MM/yyyy"
        Me.dtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtDate.Location = New System.Drawing.Point(438, 51)
        Me.dtDate.Name = "dtDate"
        Me.dtDate.Size = New System.Drawing.Size(112, 21)
        Me.dtDate.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(218, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 20)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "पा. क्र. :"
        '
        'txtReceiptNo
        '
        Me.txtReceiptNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReceiptNo.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceiptNo.Location = New System.Drawing.Point(276, 80)
        Me.txtReceiptNo.Name = "txtReceiptNo"
        Me.txtReceiptNo.Size = New System.Drawing.Size(94, 24)
        Me.txtReceiptNo.TabIndex = 22
        Me.txtReceiptNo.Text = "001"
        Me.txtReceiptNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(0, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(557, 22)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = ":: कराचे विवरण ::"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Location = New System.Drawing.Point(-7, 135)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(568, 29)
        Me.Panel3.TabIndex = 24
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Black
        Me.Label21.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(317, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(126, 23)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "आरोग्यकर"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(188, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(126, 25)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "दिवाबत्ती"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(30, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(145, 27)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "घरपट्टी"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(176, 136)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(2, 269)
        Me.Panel4.TabIndex = 26
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(-7, 164)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(568, 2)
        Me.Panel5.TabIndex = 27
        '
        'txtPendingGhar
        '
        Me.txtPendingGhar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPendingGhar.Enabled = False
        Me.txtPendingGhar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingGhar.Location = New System.Drawing.Point(48, 191)
        Me.txtPendingGhar.Name = "txtPendingGhar"
        Me.txtPendingGhar.Size = New System.Drawing.Size(59, 22)
        Me.txtPendingGhar.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(-4, 190)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 21)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "थकीत :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPendingGhar1
        '
        Me.txtPendingGhar1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingGhar1.Location = New System.Drawing.Point(110, 190)
        Me.txtPendingGhar1.Name = "txtPendingGhar1"
        Me.txtPendingGhar1.Size = New System.Drawing.Size(59, 22)
        Me.txtPendingGhar1.TabIndex = 0
        Me.txtPendingGhar1.Text = "0"
        Me.txtPendingGhar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChaluGhar1
        '
        Me.txtChaluGhar1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluGhar1.Location = New System.Drawing.Point(110, 239)
        Me.txtChaluGhar1.Name = "txtChaluGhar1"
        Me.txtChaluGhar1.Size = New System.Drawing.Size(59, 22)
        Me.txtChaluGhar1.TabIndex = 1
        Me.txtChaluGhar1.Text = "0"
        Me.txtChaluGhar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChaluGhar
        '
        Me.txtChaluGhar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtChaluGhar.Enabled = False
        Me.txtChaluGhar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluGhar.Location = New System.Drawing.Point(48, 239)
        Me.txtChaluGhar.Name = "txtChaluGhar"
        Me.txtChaluGhar.Size = New System.Drawing.Size(59, 22)
        Me.txtChaluGhar.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(-4, 238)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 21)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "चालू :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalGhar1
        '
        Me.txtTotalGhar1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalGhar1.Location = New System.Drawing.Point(110, 264)
        Me.txtTotalGhar1.Name = "txtTotalGhar1"
        Me.txtTotalGhar1.Size = New System.Drawing.Size(59, 22)
        Me.txtTotalGhar1.TabIndex = 2
        Me.txtTotalGhar1.Text = "0"
        Me.txtTotalGhar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalGhar
        '
        Me.txtTotalGhar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTotalGhar.Enabled = False
        Me.txtTotalGhar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalGhar.Location = New System.Drawing.Point(48, 264)
        Me.txtTotalGhar.Name = "txtTotalGhar"
        Me.txtTotalGhar.Size = New System.Drawing.Size(59, 22)
        Me.txtTotalGhar.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(-4, 263)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 21)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "एकूण :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(49, 167)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 21)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "मागणी"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Green
        Me.Label17.Location = New System.Drawing.Point(113, 165)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 24)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "वसुली"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(177, 276)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(391, 2)
        Me.Panel6.TabIndex = 39
        '
        'txtTotalDiwa1
        '
        Me.txtTotalDiwa1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDiwa1.Location = New System.Drawing.Point(243, 246)
        Me.txtTotalDiwa1.Name = "txtTotalDiwa1"
        Me.txtTotalDiwa1.Size = New System.Drawing.Size(59, 22)
        Me.txtTotalDiwa1.TabIndex = 5
        Me.txtTotalDiwa1.Text = "0"
        Me.txtTotalDiwa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalDiwa
        '
        Me.txtTotalDiwa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTotalDiwa.Enabled = False
        Me.txtTotalDiwa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDiwa.Location = New System.Drawing.Point(183, 246)
        Me.txtTotalDiwa.Name = "txtTotalDiwa"
        Me.txtTotalDiwa.Size = New System.Drawing.Size(59, 22)
        Me.txtTotalDiwa.TabIndex = 46
        '
        'txtChaluDiwa1
        '
        Me.txtChaluDiwa1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluDiwa1.Location = New System.Drawing.Point(243, 218)
        Me.txtChaluDiwa1.Name = "txtChaluDiwa1"
        Me.txtChaluDiwa1.Size = New System.Drawing.Size(59, 22)
        Me.txtChaluDiwa1.TabIndex = 4
        Me.txtChaluDiwa1.Text = "0"
        Me.txtChaluDiwa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChaluDiwa
        '
        Me.txtChaluDiwa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtChaluDiwa.Enabled = False
        Me.txtChaluDiwa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluDiwa.Location = New System.Drawing.Point(183, 218)
        Me.txtChaluDiwa.Name = "txtChaluDiwa"
        Me.txtChaluDiwa.Size = New System.Drawing.Size(59, 22)
        Me.txtChaluDiwa.TabIndex = 43
        '
        'txtPendingDiwa1
        '
        Me.txtPendingDiwa1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingDiwa1.Location = New System.Drawing.Point(244, 190)
        Me.txtPendingDiwa1.Name = "txtPendingDiwa1"
        Me.txtPendingDiwa1.Size = New System.Drawing.Size(59, 22)
        Me.txtPendingDiwa1.TabIndex = 3
        Me.txtPendingDiwa1.Text = "0"
        Me.txtPendingDiwa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPendingDiwa
        '
        Me.txtPendingDiwa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPendingDiwa.Enabled = False
        Me.txtPendingDiwa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingDiwa.Location = New System.Drawing.Point(183, 190)
        Me.txtPendingDiwa.Name = "txtPendingDiwa"
        Me.txtPendingDiwa.Size = New System.Drawing.Size(59, 22)
        Me.txtPendingDiwa.TabIndex = 40
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(305, 136)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(2, 140)
        Me.Panel7.TabIndex = 51
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(438, 136)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(2, 140)
        Me.Panel8.TabIndex = 52
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(184, 169)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 21)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "मागणी"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Green
        Me.Label19.Location = New System.Drawing.Point(245, 169)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 21)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "वसुली"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalArogya1
        '
        Me.txtTotalArogya1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalArogya1.Location = New System.Drawing.Point(375, 247)
        Me.txtTotalArogya1.Name = "txtTotalArogya1"
        Me.txtTotalArogya1.Size = New System.Drawing.Size(59, 22)
        Me.txtTotalArogya1.TabIndex = 8
        Me.txtTotalArogya1.Text = "0"
        Me.txtTotalArogya1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalArogya
        '
        Me.txtTotalArogya.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTotalArogya.Enabled = False
        Me.txtTotalArogya.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalArogya.Location = New System.Drawing.Point(315, 247)
        Me.txtTotalArogya.Name = "txtTotalArogya"
        Me.txtTotalArogya.Size = New System.Drawing.Size(59, 22)
        Me.txtTotalArogya.TabIndex = 59
        '
        'txtChaluArogya1
        '
        Me.txtChaluArogya1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluArogya1.Location = New System.Drawing.Point(375, 219)
        Me.txtChaluArogya1.Name = "txtChaluArogya1"
        Me.txtChaluArogya1.Size = New System.Drawing.Size(59, 22)
        Me.txtChaluArogya1.TabIndex = 7
        Me.txtChaluArogya1.Text = "0"
        Me.txtChaluArogya1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtChaluArogya
        '
        Me.txtChaluArogya.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtChaluArogya.Enabled = False
        Me.txtChaluArogya.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluArogya.Location = New System.Drawing.Point(315, 219)
        Me.txtChaluArogya.Name = "txtChaluArogya"
        Me.txtChaluArogya.Size = New System.Drawing.Size(59, 22)
        Me.txtChaluArogya.TabIndex = 57
        '
        'txtPendingArogya1
        '
        Me.txtPendingArogya1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingArogya1.Location = New System.Drawing.Point(375, 191)
        Me.txtPendingArogya1.Name = "txtPendingArogya1"
        Me.txtPendingArogya1.Size = New System.Drawing.Size(59, 22)
        Me.txtPendingArogya1.TabIndex = 6
        Me.txtPendingArogya1.Text = "0"
        Me.txtPendingArogya1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPendingArogya
        '
        Me.txtPendingArogya.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPendingArogya.Enabled = False
        Me.txtPendingArogya.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingArogya.Location = New System.Drawing.Point(315, 191)
        Me.txtPendingArogya.Name = "txtPendingArogya"
        Me.txtPendingArogya.Size = New System.Drawing.Size(59, 22)
        Me.txtPendingArogya.TabIndex = 55
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Green
        Me.Label22.Location = New System.Drawing.Point(380, 170)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 21)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "वसुली"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(316, 170)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 21)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "मागणी"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSaveGhar
        '
        Me.btnSaveGhar.BackgroundImage = My.Resources.Resources.mdi_bg1
        Me.btnSaveGhar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveGhar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveGhar.ForeColor = System.Drawing.Color.Navy
        Me.btnSaveGhar.Location = New System.Drawing.Point(0, 300)
        Me.btnSaveGhar.Name = "btnSaveGhar"
        Me.btnSaveGhar.Size = New System.Drawing.Size(75, 41)
        Me.btnSaveGhar.TabIndex = 9
        Me.btnSaveGhar.Text = "सेव्ह करा"
        Me.btnSaveGhar.UseVisualStyleBackColor = True
        Me.btnSaveGhar.Visible = False
        '
        'btnPrintGhar
        '
        Me.btnPrintGhar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintGhar.ForeColor = System.Drawing.Color.Purple
        Me.btnPrintGhar.Location = New System.Drawing.Point(0, 352)
        Me.btnPrintGhar.Name = "btnPrintGhar"
        Me.btnPrintGhar.Size = New System.Drawing.Size(75, 39)
        Me.btnPrintGhar.TabIndex = 10
        Me.btnPrintGhar.Text = "प्रिंट करा"
        Me.btnPrintGhar.UseVisualStyleBackColor = True
        Me.btnPrintGhar.Visible = False
        '
        'txtTotalPani1
        '
        Me.txtTotalPani1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPani1.Location = New System.Drawing.Point(249, 377)
        Me.txtTotalPani1.Name = "txtTotalPani1"
        Me.txtTotalPani1.Size = New System.Drawing.Size(59, 22)
        Me.txtTotalPani1.TabIndex = 13
        Me.txtTotalPani1.Text = "0"
        Me.txtTotalPani1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalPani
        '
        Me.txtTotalPani.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTotalPani.Enabled = False
        Me.txtTotalPani.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPani.Location = New System.Drawing.Point(189, 377)
        Me.txtTotalPani.Name = "txtTotalPani"
        Me.txtTotalPani.Size = New System.Drawing.Size(59, 22)
        Me.txtTotalPani.TabIndex = 77
        '
        'txtChaluPani1
        '
        Me.txtChaluPani1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluPani1.Location = New System.Drawing.Point(249, 349)
        Me.txtChaluPani1.Name = "txtChaluPani1"
        Me.txtChaluPani1.Size = New System.Drawing.Size(59, 22)
        Me.txtChaluPani1.TabIndex = 12
        Me.txtChaluPani1.Text = "0"
        Me.txtChaluPani1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(183, 280)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(138, 22)
        Me.Label24.TabIndex = 70
        Me.Label24.Text = "पाणीकर"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtChaluPani
        '
        Me.txtChaluPani.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtChaluPani.Enabled = False
        Me.txtChaluPani.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaluPani.Location = New System.Drawing.Point(189, 349)
        Me.txtChaluPani.Name = "txtChaluPani"
        Me.txtChaluPani.Size = New System.Drawing.Size(59, 22)
        Me.txtChaluPani.TabIndex = 75
        '
        'txtPendingPani1
        '
        Me.txtPendingPani1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingPani1.Location = New System.Drawing.Point(249, 321)
        Me.txtPendingPani1.Name = "txtPendingPani1"
        Me.txtPendingPani1.Size = New System.Drawing.Size(59, 22)
        Me.txtPendingPani1.TabIndex = 11
        Me.txtPendingPani1.Text = "0"
        Me.txtPendingPani1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPendingPani
        '
        Me.txtPendingPani.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPendingPani.Enabled = False
        Me.txtPendingPani.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPendingPani.Location = New System.Drawing.Point(189, 321)
        Me.txtPendingPani.Name = "txtPendingPani"
        Me.txtPendingPani.Size = New System.Drawing.Size(59, 22)
        Me.txtPendingPani.TabIndex = 73
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Green
        Me.Label25.Location = New System.Drawing.Point(254, 300)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 21)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "वसुली"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(190, 300)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 21)
        Me.Label26.TabIndex = 71
        Me.Label26.Text = "मागणी"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(322, 276)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(2, 129)
        Me.Panel9.TabIndex = 79
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(0, 405)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(568, 2)
        Me.Panel10.TabIndex = 80
        '
        'btnPrintPani
        '
        Me.btnPrintPani.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintPani.ForeColor = System.Drawing.Color.Purple
        Me.btnPrintPani.Location = New System.Drawing.Point(65, 352)
        Me.btnPrintPani.Name = "btnPrintPani"
        Me.btnPrintPani.Size = New System.Drawing.Size(75, 39)
        Me.btnPrintPani.TabIndex = 15
        Me.btnPrintPani.Text = "प्रिंट करा"
        Me.btnPrintPani.UseVisualStyleBackColor = True
        Me.btnPrintPani.Visible = False
        '
        'btnSavePani
        '
        Me.btnSavePani.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSavePani.ForeColor = System.Drawing.Color.Navy
        Me.btnSavePani.Location = New System.Drawing.Point(65, 300)
        Me.btnSavePani.Name = "btnSavePani"
        Me.btnSavePani.Size = New System.Drawing.Size(75, 41)
        Me.btnSavePani.TabIndex = 14
        Me.btnSavePani.Text = "सेव्ह करा"
        Me.btnSavePani.UseVisualStyleBackColor = True
        Me.btnSavePani.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(438, 276)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(2, 129)
        Me.Panel11.TabIndex = 83
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Purple
        Me.btnExit.Location = New System.Drawing.Point(468, 343)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 39)
        Me.btnExit.TabIndex = 16
        Me.btnExit.Text = "बंद करा"
        Me.btnExit.UseVisualStyleBackColor = True
        Me.btnExit.Visible = False
        '
        'txtDand1
        '
        Me.txtDand1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDand1.Location = New System.Drawing.Point(110, 214)
        Me.txtDand1.Name = "txtDand1"
        Me.txtDand1.Size = New System.Drawing.Size(59, 22)
        Me.txtDand1.TabIndex = 85
        Me.txtDand1.Text = "0"
        Me.txtDand1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDand
        '
        Me.txtDand.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDand.Enabled = False
        Me.txtDand.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDand.Location = New System.Drawing.Point(48, 215)
        Me.txtDand.Name = "txtDand"
        Me.txtDand.Size = New System.Drawing.Size(59, 22)
        Me.txtDand.TabIndex = 84
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(-4, 214)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 21)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "दंड :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.btnPrintGharImg)
        Me.Panel12.Controls.Add(Me.btnSaveGharImg)
        Me.Panel12.Location = New System.Drawing.Point(442, 171)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(109, 100)
        Me.Panel12.TabIndex = 87
        '
        'btnPrintGharImg
        '
        Me.btnPrintGharImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintGharImg.Image = CType(resources.GetObject("btnPrintGharImg.Image"), System.Drawing.Image)
        Me.btnPrintGharImg.Location = New System.Drawing.Point(2, 53)
        Me.btnPrintGharImg.Name = "btnPrintGharImg"
        Me.btnPrintGharImg.Size = New System.Drawing.Size(97, 42)
        Me.btnPrintGharImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintGharImg.TabIndex = 123
        Me.btnPrintGharImg.TabStop = False
        '
        'btnSaveGharImg
        '
        Me.btnSaveGharImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveGharImg.Image = CType(resources.GetObject("btnSaveGharImg.Image"), System.Drawing.Image)
        Me.btnSaveGharImg.Location = New System.Drawing.Point(2, 6)
        Me.btnSaveGharImg.Name = "btnSaveGharImg"
        Me.btnSaveGharImg.Size = New System.Drawing.Size(97, 41)
        Me.btnSaveGharImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSaveGharImg.TabIndex = 122
        Me.btnSaveGharImg.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.btnPrintPaniImg)
        Me.Panel13.Controls.Add(Me.btnSavePaniImg)
        Me.Panel13.Location = New System.Drawing.Point(326, 291)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(108, 100)
        Me.Panel13.TabIndex = 88
        '
        'btnPrintPaniImg
        '
        Me.btnPrintPaniImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintPaniImg.Image = CType(resources.GetObject("btnPrintPaniImg.Image"), System.Drawing.Image)
        Me.btnPrintPaniImg.Location = New System.Drawing.Point(2, 53)
        Me.btnPrintPaniImg.Name = "btnPrintPaniImg"
        Me.btnPrintPaniImg.Size = New System.Drawing.Size(97, 42)
        Me.btnPrintPaniImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintPaniImg.TabIndex = 123
        Me.btnPrintPaniImg.TabStop = False
        '
        'btnSavePaniImg
        '
        Me.btnSavePaniImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSavePaniImg.Image = CType(resources.GetObject("btnSavePaniImg.Image"), System.Drawing.Image)
        Me.btnSavePaniImg.Location = New System.Drawing.Point(2, 6)
        Me.btnSavePaniImg.Name = "btnSavePaniImg"
        Me.btnSavePaniImg.Size = New System.Drawing.Size(97, 41)
        Me.btnSavePaniImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSavePaniImg.TabIndex = 122
        Me.btnSavePaniImg.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Controls.Add(Me.btnExitImg)
        Me.Panel14.Location = New System.Drawing.Point(441, 322)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(114, 73)
        Me.Panel14.TabIndex = 128
        '
        'btnExitImg
        '
        Me.btnExitImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExitImg.Image = CType(resources.GetObject("btnExitImg.Image"), System.Drawing.Image)
        Me.btnExitImg.Location = New System.Drawing.Point(8, 8)
        Me.btnExitImg.Name = "btnExitImg"
        Me.btnExitImg.Size = New System.Drawing.Size(98, 57)
        Me.btnExitImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExitImg.TabIndex = 128
        Me.btnExitImg.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label6)
        Me.Panel17.Location = New System.Drawing.Point(0, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(554, 41)
        Me.Panel17.TabIndex = 129
        '
        'frmNamuna10Receipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(555, 428)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.txtDand1)
        Me.Controls.Add(Me.txtDand)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.btnPrintPani)
        Me.Controls.Add(Me.btnSavePani)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.txtTotalPani1)
        Me.Controls.Add(Me.txtTotalPani)
        Me.Controls.Add(Me.txtChaluPani1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtChaluPani)
        Me.Controls.Add(Me.txtPendingPani1)
        Me.Controls.Add(Me.txtPendingPani)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.btnPrintGhar)
        Me.Controls.Add(Me.btnSaveGhar)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.txtTotalArogya1)
        Me.Controls.Add(Me.txtTotalArogya)
        Me.Controls.Add(Me.txtChaluArogya1)
        Me.Controls.Add(Me.txtChaluArogya)
        Me.Controls.Add(Me.txtPendingArogya1)
        Me.Controls.Add(Me.txtPendingArogya)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.txtTotalDiwa1)
        Me.Controls.Add(Me.txtTotalDiwa)
        Me.Controls.Add(Me.txtChaluDiwa1)
        Me.Controls.Add(Me.txtChaluDiwa)
        Me.Controls.Add(Me.txtPendingDiwa1)
        Me.Controls.Add(Me.txtPendingDiwa)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtTotalGhar1)
        Me.Controls.Add(Me.txtTotalGhar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtChaluGhar1)
        Me.Controls.Add(Me.txtChaluGhar)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtPendingGhar1)
        Me.Controls.Add(Me.txtPendingGhar)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtDate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPropNo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label11)
        Me.Name = "frmNamuna10Receipt"
        Me.Text = "नमुना १० मागणी पावती"
        Me.Panel3.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        CType(Me.btnPrintGharImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSaveGharImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        CType(Me.btnPrintPaniImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSavePaniImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.Label
    Friend WithEvents txtPropNo As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtReceiptNo As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtPendingGhar As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPendingGhar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtChaluGhar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtChaluGhar As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTotalGhar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalGhar As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtTotalDiwa1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalDiwa As System.Windows.Forms.TextBox
    Friend WithEvents txtChaluDiwa1 As System.Windows.Forms.TextBox
    Friend WithEvents txtChaluDiwa As System.Windows.Forms.TextBox
    Friend WithEvents txtPendingDiwa1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPendingDiwa As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtTotalArogya1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalArogya As System.Windows.Forms.TextBox
    Friend WithEvents txtChaluArogya1 As System.Windows.Forms.TextBox
    Friend WithEvents txtChaluArogya As System.Windows.Forms.TextBox
    Friend WithEvents txtPendingArogya1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPendingArogya As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnSaveGhar As System.Windows.Forms.Button
    Friend WithEvents btnPrintGhar As System.Windows.Forms.Button
    Friend WithEvents txtTotalPani1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPani As System.Windows.Forms.TextBox
    Friend WithEvents txtChaluPani1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtChaluPani As System.Windows.Forms.TextBox
    Friend WithEvents txtPendingPani1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPendingPani As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents btnPrintPani As System.Windows.Forms.Button
    Friend WithEvents btnSavePani As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents txtDand1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDand As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents btnPrintGharImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnSaveGharImg As System.Windows.Forms.PictureBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents btnPrintPaniImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnSavePaniImg As System.Windows.Forms.PictureBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents btnExitImg As System.Windows.Forms.PictureBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
End Class
