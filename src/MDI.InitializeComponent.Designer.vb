Partial Class MDI
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim mnuNamuna7PavtiReport As System.Windows.Forms.ToolStripMenuItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDI))
        Dim ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MASTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RATECHARTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.मलमततधरकToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.मलमततधरकमसटरToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.APPLICATIONFORMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.APPLICATIONFORMNEWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Namuna9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyBulkNamua9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MODIFYENTRYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.एसएमएसअलरटToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNamuna7Pavti = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOnlineDataUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.MODIFYN10PAVTIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYNCHRONISEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.REPORTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Report1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.इडकसयदToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.गषवरToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.फरफररजसटरToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.नमन७पवतरजसटरToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestConnectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SERIALIZEDATAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BurnCDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UPDATEDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADDTBLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMPORTDATAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddVillageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddEnglishVillages = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateDBMobileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMPDATAFRMDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMPORTDATAFRMDBToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.UPDATEGPSETTINGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BACKUPDATAOnlinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolUpdateApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeMalmtttaVarnanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateN9TableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUpdateNamuna7PavtiTBL = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateN9VasuliTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdateKhaliJagaIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateSpecialPanikarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateN9SPFieldsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateWaterTaxNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateAppMalakErrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFormulaFieldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADDN7PAVTITBLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddMarjinTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N9DBNullErrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N8DBNullErrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Report1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Report2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSerch = New System.Windows.Forms.TextBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNamunaType = New System.Windows.Forms.ComboBox()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlLine1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnMinimize = New System.Windows.Forms.Button()
        Me.lblSoftwareTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.timerBlink = New System.Windows.Forms.Timer(Me.components)
        mnuNamuna7PavtiReport = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuNamuna7PavtiReport
        '
        mnuNamuna7PavtiReport.BackgroundImage = CType(resources.GetObject("mnuNamuna7PavtiReport.BackgroundImage"), System.Drawing.Image)
        mnuNamuna7PavtiReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        mnuNamuna7PavtiReport.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        mnuNamuna7PavtiReport.Image = Global.EGramsevakPro.My.Resources.Resources.ModifyVillage
        mnuNamuna7PavtiReport.Name = "mnuNamuna7PavtiReport"
        mnuNamuna7PavtiReport.Size = New System.Drawing.Size(272, 24)
        mnuNamuna7PavtiReport.Text = "नमुना ७ पावती वसुली रजिस्टर"
        AddHandler mnuNamuna7PavtiReport.Click, AddressOf Me.नमन८रपरटToolStripMenuItem_Click
        '
        'ToolStripMenuItem13
        '
        ToolStripMenuItem13.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem13.BackgroundImage"), System.Drawing.Image)
        ToolStripMenuItem13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        ToolStripMenuItem13.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        ToolStripMenuItem13.Size = New System.Drawing.Size(272, 24)
        ToolStripMenuItem13.Text = "गावठाण योजना रिपोर्ट"
        AddHandler ToolStripMenuItem13.Click, AddressOf Me.ToolStripMenuItem13_Click
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bgArch7
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(1)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(16, 25)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MASTERToolStripMenuItem, Me.ENToolStripMenuItem, Me.REPORTSToolStripMenuItem, Me.ToolStripMenuItem6, Me.UtilityToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.NewToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1386, 33)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MASTERToolStripMenuItem
        '
        Me.MASTERToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RATECHARTToolStripMenuItem, Me.ChangePasswordToolStripMenuItem, Me.UploadDataToolStripMenuItem, Me.मलमततधरकToolStripMenuItem, Me.मलमततधरकमसटरToolStripMenuItem, Me.ToolStripMenuItem7})
        Me.MASTERToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MASTERToolStripMenuItem.Image = CType(resources.GetObject("MASTERToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MASTERToolStripMenuItem.Name = "MASTERToolStripMenuItem"
        Me.MASTERToolStripMenuItem.Size = New System.Drawing.Size(83, 29)
        Me.MASTERToolStripMenuItem.Text = "&MASTER"
        '
        'RATECHARTToolStripMenuItem
        '
        Me.RATECHARTToolStripMenuItem.BackgroundImage = CType(resources.GetObject("RATECHARTToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.RATECHARTToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RATECHARTToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RATECHARTToolStripMenuItem.Image = CType(resources.GetObject("RATECHARTToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RATECHARTToolStripMenuItem.Name = "RATECHARTToolStripMenuItem"
        Me.RATECHARTToolStripMenuItem.Size = New System.Drawing.Size(231, 24)
        Me.RATECHARTToolStripMenuItem.Text = "दर चार्ट"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ChangePasswordToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ChangePasswordToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ChangePasswordToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangePasswordToolStripMenuItem.Image = CType(resources.GetObject("ChangePasswordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(231, 24)
        Me.ChangePasswordToolStripMenuItem.Text = "पासवर्ड बदला"
        '
        'UploadDataToolStripMenuItem
        '
        Me.UploadDataToolStripMenuItem.BackgroundImage = CType(resources.GetObject("UploadDataToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.UploadDataToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UploadDataToolStripMenuItem.Name = "UploadDataToolStripMenuItem"
        Me.UploadDataToolStripMenuItem.Size = New System.Drawing.Size(231, 24)
        Me.UploadDataToolStripMenuItem.Text = "Upload Data"
        Me.UploadDataToolStripMenuItem.Visible = False
        '
        'मलमततधरकToolStripMenuItem
        '
        Me.मलमततधरकToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.मलमततधरकToolStripMenuItem.BackgroundImage = CType(resources.GetObject("मलमततधरकToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.मलमततधरकToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.मलमततधरकToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.मलमततधरकToolStripMenuItem.Image = CType(resources.GetObject("मलमततधरकToolStripMenuItem.Image"), System.Drawing.Image)
        Me.मलमततधरकToolStripMenuItem.Name = "मलमततधरकToolStripMenuItem"
        Me.मलमततधरकToolStripMenuItem.Size = New System.Drawing.Size(231, 24)
        Me.मलमततधरकToolStripMenuItem.Text = "नमुना ८ मधील नावे घेणे"
        '
        'मलमततधरकमसटरToolStripMenuItem
        '
        Me.मलमततधरकमसटरToolStripMenuItem.BackgroundImage = CType(resources.GetObject("मलमततधरकमसटरToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.मलमततधरकमसटरToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.मलमततधरकमसटरToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.मलमततधरकमसटरToolStripMenuItem.Image = CType(resources.GetObject("मलमततधरकमसटरToolStripMenuItem.Image"), System.Drawing.Image)
        Me.मलमततधरकमसटरToolStripMenuItem.Name = "मलमततधरकमसटरToolStripMenuItem"
        Me.मलमततधरकमसटरToolStripMenuItem.Size = New System.Drawing.Size(231, 24)
        Me.मलमततधरकमसटरToolStripMenuItem.Text = "मालमत्ता धारक मास्टर"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(228, 6)
        '
        'ENToolStripMenuItem
        '
        Me.ENToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.APPLICATIONFORMToolStripMenuItem, Me.ToolStripMenuItem1, Me.APPLICATIONFORMNEWToolStripMenuItem, Me.Namuna9ToolStripMenuItem, Me.ModifyBulkNamua9ToolStripMenuItem, Me.TestToolStripMenuItem1, Me.ToolStripMenuItem4, Me.MODIFYENTRYToolStripMenuItem, Me.एसएमएसअलरटToolStripMenuItem, Me.mnuNamuna7Pavti, Me.ToolStripMenuItem14, Me.mnuOnlineDataUpdate, Me.MODIFYN10PAVTIToolStripMenuItem, Me.SYNCHRONISEToolStripMenuItem})
        Me.ENToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ENToolStripMenuItem.Image = CType(resources.GetObject("ENToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ENToolStripMenuItem.Name = "ENToolStripMenuItem"
        Me.ENToolStripMenuItem.Size = New System.Drawing.Size(72, 29)
        Me.ENToolStripMenuItem.Text = "ENTRY"
        '
        'APPLICATIONFORMToolStripMenuItem
        '
        Me.APPLICATIONFORMToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.__TemplateIcon
        Me.APPLICATIONFORMToolStripMenuItem.Name = "APPLICATIONFORMToolStripMenuItem"
        Me.APPLICATIONFORMToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.APPLICATIONFORMToolStripMenuItem.Text = "APPLICATION FORM"
        Me.APPLICATIONFORMToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(204, 6)
        Me.ToolStripMenuItem1.Visible = False
        '
        'APPLICATIONFORMNEWToolStripMenuItem
        '
        Me.APPLICATIONFORMNEWToolStripMenuItem.BackgroundImage = CType(resources.GetObject("APPLICATIONFORMNEWToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.APPLICATIONFORMNEWToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.APPLICATIONFORMNEWToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.APPLICATIONFORMNEWToolStripMenuItem.Image = CType(resources.GetObject("APPLICATIONFORMNEWToolStripMenuItem.Image"), System.Drawing.Image)
        Me.APPLICATIONFORMNEWToolStripMenuItem.Name = "APPLICATIONFORMNEWToolStripMenuItem"
        Me.APPLICATIONFORMNEWToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.APPLICATIONFORMNEWToolStripMenuItem.Text = "नमुना ८"
        '
        'Namuna9ToolStripMenuItem
        '
        Me.Namuna9ToolStripMenuItem.BackgroundImage = CType(resources.GetObject("Namuna9ToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.Namuna9ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Namuna9ToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Namuna9ToolStripMenuItem.Image = CType(resources.GetObject("Namuna9ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Namuna9ToolStripMenuItem.Name = "Namuna9ToolStripMenuItem"
        Me.Namuna9ToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.Namuna9ToolStripMenuItem.Text = "नमुना ९"
        '
        'ModifyBulkNamua9ToolStripMenuItem
        '
        Me.ModifyBulkNamua9ToolStripMenuItem.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.ModifyBulkNamua9ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ModifyBulkNamua9ToolStripMenuItem.Name = "ModifyBulkNamua9ToolStripMenuItem"
        Me.ModifyBulkNamua9ToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.ModifyBulkNamua9ToolStripMenuItem.Text = "नमुना ८ एकत्रित बदल करा"
        '
        'TestToolStripMenuItem1
        '
        Me.TestToolStripMenuItem1.Name = "TestToolStripMenuItem1"
        Me.TestToolStripMenuItem1.Size = New System.Drawing.Size(207, 24)
        Me.TestToolStripMenuItem1.Text = "test"
        Me.TestToolStripMenuItem1.Visible = False
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(204, 6)
        '
        'MODIFYENTRYToolStripMenuItem
        '
        Me.MODIFYENTRYToolStripMenuItem.BackgroundImage = CType(resources.GetObject("MODIFYENTRYToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.MODIFYENTRYToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MODIFYENTRYToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.mdi_bg1
        Me.MODIFYENTRYToolStripMenuItem.Name = "MODIFYENTRYToolStripMenuItem"
        Me.MODIFYENTRYToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.MODIFYENTRYToolStripMenuItem.Text = "MODIFY ENTRY"
        Me.MODIFYENTRYToolStripMenuItem.Visible = False
        '
        'एसएमएसअलरटToolStripMenuItem
        '
        Me.एसएमएसअलरटToolStripMenuItem.BackgroundImage = CType(resources.GetObject("एसएमएसअलरटToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.एसएमएसअलरटToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.एसएमएसअलरटToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.एसएमएसअलरटToolStripMenuItem.Image = CType(resources.GetObject("एसएमएसअलरटToolStripMenuItem.Image"), System.Drawing.Image)
        Me.एसएमएसअलरटToolStripMenuItem.Name = "एसएमएसअलरटToolStripMenuItem"
        Me.एसएमएसअलरटToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.एसएमएसअलरटToolStripMenuItem.Text = "एस एम एस अलर्ट"
        '
        'mnuNamuna7Pavti
        '
        Me.mnuNamuna7Pavti.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bgArch7
        Me.mnuNamuna7Pavti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mnuNamuna7Pavti.Image = Global.EGramsevakPro.My.Resources.Resources.doc
        Me.mnuNamuna7Pavti.Name = "mnuNamuna7Pavti"
        Me.mnuNamuna7Pavti.Size = New System.Drawing.Size(207, 24)
        Me.mnuNamuna7Pavti.Text = "नमुना ७ पावती"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(204, 6)
        '
        'mnuOnlineDataUpdate
        '
        Me.mnuOnlineDataUpdate.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.mnuOnlineDataUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mnuOnlineDataUpdate.Image = Global.EGramsevakPro.My.Resources.Resources.upArrow
        Me.mnuOnlineDataUpdate.Name = "mnuOnlineDataUpdate"
        Me.mnuOnlineDataUpdate.Size = New System.Drawing.Size(207, 24)
        Me.mnuOnlineDataUpdate.Text = "ऑनलाईन डाटा अपडेट"
        '
        'MODIFYN10PAVTIToolStripMenuItem
        '
        Me.MODIFYN10PAVTIToolStripMenuItem.Enabled = False
        Me.MODIFYN10PAVTIToolStripMenuItem.Name = "MODIFYN10PAVTIToolStripMenuItem"
        Me.MODIFYN10PAVTIToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.MODIFYN10PAVTIToolStripMenuItem.Text = "MODIFY N10 PAVTI"
        '
        'SYNCHRONISEToolStripMenuItem
        '
        Me.SYNCHRONISEToolStripMenuItem.Enabled = False
        Me.SYNCHRONISEToolStripMenuItem.Name = "SYNCHRONISEToolStripMenuItem"
        Me.SYNCHRONISEToolStripMenuItem.Size = New System.Drawing.Size(207, 24)
        Me.SYNCHRONISEToolStripMenuItem.Text = "Sync Data Online"
        '
        'REPORTSToolStripMenuItem
        '
        Me.REPORTSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Report1ToolStripMenuItem, Me.IndexToolStripMenuItem, Me.TaxReportToolStripMenuItem, Me.TestToolStripMenuItem, Me.ARegisterToolStripMenuItem, Me.इडकसयदToolStripMenuItem, Me.गषवरToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem, Me.AToolStripMenuItem, mnuNamuna7PavtiReport, Me.ToolStripMenuItem3, Me.फरफररजसटरToolStripMenuItem, ToolStripMenuItem13, Me.नमन७पवतरजसटरToolStripMenuItem})
        Me.REPORTSToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.REPORTSToolStripMenuItem.Image = CType(resources.GetObject("REPORTSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.REPORTSToolStripMenuItem.Name = "REPORTSToolStripMenuItem"
        Me.REPORTSToolStripMenuItem.Size = New System.Drawing.Size(90, 29)
        Me.REPORTSToolStripMenuItem.Text = "REPORTS"
        '
        'Report1ToolStripMenuItem
        '
        Me.Report1ToolStripMenuItem.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.mdi_bg1
        Me.Report1ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Report1ToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.NOTE06
        Me.Report1ToolStripMenuItem.Name = "Report1ToolStripMenuItem"
        Me.Report1ToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.Report1ToolStripMenuItem.Text = "Report1"
        Me.Report1ToolStripMenuItem.Visible = False
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.mdi_bg1
        Me.IndexToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IndexToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.doc
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.IndexToolStripMenuItem.Text = "Index"
        Me.IndexToolStripMenuItem.Visible = False
        '
        'TaxReportToolStripMenuItem
        '
        Me.TaxReportToolStripMenuItem.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.mdi_bg1
        Me.TaxReportToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TaxReportToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.NOTE16
        Me.TaxReportToolStripMenuItem.Name = "TaxReportToolStripMenuItem"
        Me.TaxReportToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.TaxReportToolStripMenuItem.Text = "Tax Report"
        Me.TaxReportToolStripMenuItem.Visible = False
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.TestToolStripMenuItem.Text = "Test"
        Me.TestToolStripMenuItem.Visible = False
        '
        'ARegisterToolStripMenuItem
        '
        Me.ARegisterToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ARegisterToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ARegisterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ARegisterToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ARegisterToolStripMenuItem.Image = CType(resources.GetObject("ARegisterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ARegisterToolStripMenuItem.Name = "ARegisterToolStripMenuItem"
        Me.ARegisterToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.ARegisterToolStripMenuItem.Text = "८ अ रजिस्टर"
        '
        'इडकसयदToolStripMenuItem
        '
        Me.इडकसयदToolStripMenuItem.BackgroundImage = CType(resources.GetObject("इडकसयदToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.इडकसयदToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.इडकसयदToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.इडकसयदToolStripMenuItem.Image = CType(resources.GetObject("इडकसयदToolStripMenuItem.Image"), System.Drawing.Image)
        Me.इडकसयदToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.इडकसयदToolStripMenuItem.Name = "इडकसयदToolStripMenuItem"
        Me.इडकसयदToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.इडकसयदToolStripMenuItem.Text = "इंडेक्स (यादी)"
        '
        'गषवरToolStripMenuItem
        '
        Me.गषवरToolStripMenuItem.BackgroundImage = CType(resources.GetObject("गषवरToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.गषवरToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.गषवरToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.गषवरToolStripMenuItem.Image = CType(resources.GetObject("गषवरToolStripMenuItem.Image"), System.Drawing.Image)
        Me.गषवरToolStripMenuItem.Name = "गषवरToolStripMenuItem"
        Me.गषवरToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.गषवरToolStripMenuItem.Text = "गोषवारा"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripMenuItem
        '
        Me.ToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem.Image = CType(resources.GetObject("ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem.Name = "ToolStripMenuItem"
        Me.ToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.ToolStripMenuItem.Text = "जावक नोंदवही"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.BackgroundImage = CType(resources.GetObject("AToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.AToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.AToolStripMenuItem.Image = CType(resources.GetObject("AToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.AToolStripMenuItem.Text = "नमुना १० हिशोब"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(269, 6)
        '
        'फरफररजसटरToolStripMenuItem
        '
        Me.फरफररजसटरToolStripMenuItem.BackgroundImage = CType(resources.GetObject("फरफररजसटरToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.फरफररजसटरToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.फरफररजसटरToolStripMenuItem.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold)
        Me.फरफररजसटरToolStripMenuItem.Image = CType(resources.GetObject("फरफररजसटरToolStripMenuItem.Image"), System.Drawing.Image)
        Me.फरफररजसटरToolStripMenuItem.Name = "फरफररजसटरToolStripMenuItem"
        Me.फरफररजसटरToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.फरफररजसटरToolStripMenuItem.Text = "फेरफार रजिस्टर"
        '
        'नमन७पवतरजसटरToolStripMenuItem
        '
        Me.नमन७पवतरजसटरToolStripMenuItem.Name = "नमन७पवतरजसटरToolStripMenuItem"
        Me.नमन७पवतरजसटरToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.नमन७पवतरजसटरToolStripMenuItem.Text = "नमुना ७ पावती रजिस्टर"
        Me.नमन७पवतरजसटरToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(114, 29)
        Me.ToolStripMenuItem6.Text = "CERTIFICATES"
        '
        'UtilityToolStripMenuItem
        '
        Me.UtilityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestConnectionToolStripMenuItem, Me.SERIALIZEDATAToolStripMenuItem, Me.BurnCDToolStripMenuItem, Me.UPDATEDBToolStripMenuItem, Me.ADDTBLToolStripMenuItem, Me.ToolStripMenuItem5, Me.IMPORTDATAToolStripMenuItem, Me.ToolStripMenuItem10, Me.ToolStripMenuItem9, Me.AddVillageToolStripMenuItem, Me.mnuAddEnglishVillages, Me.UpdateDBMobileToolStripMenuItem, Me.IMPDATAFRMDBToolStripMenuItem, Me.IMPORTDATAFRMDBToolStripMenuItem, Me.UPDATEGPSETTINGToolStripMenuItem, Me.ToolStripMenuItem8, Me.BACKUPDATAOnlinToolStripMenuItem, Me.ToolUpdateApp, Me.ChangeMalmtttaVarnanToolStripMenuItem})
        Me.UtilityToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UtilityToolStripMenuItem.Image = CType(resources.GetObject("UtilityToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UtilityToolStripMenuItem.Name = "UtilityToolStripMenuItem"
        Me.UtilityToolStripMenuItem.Size = New System.Drawing.Size(66, 29)
        Me.UtilityToolStripMenuItem.Text = "Utility"
        '
        'TestConnectionToolStripMenuItem
        '
        Me.TestConnectionToolStripMenuItem.Name = "TestConnectionToolStripMenuItem"
        Me.TestConnectionToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.TestConnectionToolStripMenuItem.Text = "Test Connection"
        Me.TestConnectionToolStripMenuItem.Visible = False
        '
        'SERIALIZEDATAToolStripMenuItem
        '
        Me.SERIALIZEDATAToolStripMenuItem.BackgroundImage = CType(resources.GetObject("SERIALIZEDATAToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.SERIALIZEDATAToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SERIALIZEDATAToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SERIALIZEDATAToolStripMenuItem.Image = CType(resources.GetObject("SERIALIZEDATAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SERIALIZEDATAToolStripMenuItem.Name = "SERIALIZEDATAToolStripMenuItem"
        Me.SERIALIZEDATAToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SERIALIZEDATAToolStripMenuItem.Text = "SERIALIZE DATA"
        '
        'BurnCDToolStripMenuItem
        '
        Me.BurnCDToolStripMenuItem.Name = "BurnCDToolStripMenuItem"
        Me.BurnCDToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.BurnCDToolStripMenuItem.Text = "Burn CD"
        Me.BurnCDToolStripMenuItem.Visible = False
        '
        'UPDATEDBToolStripMenuItem
        '
        Me.UPDATEDBToolStripMenuItem.BackgroundImage = CType(resources.GetObject("UPDATEDBToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.UPDATEDBToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UPDATEDBToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UPDATEDBToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.GRAPH12
        Me.UPDATEDBToolStripMenuItem.Name = "UPDATEDBToolStripMenuItem"
        Me.UPDATEDBToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.UPDATEDBToolStripMenuItem.Text = "UPDATE DB"
        Me.UPDATEDBToolStripMenuItem.Visible = False
        '
        'ADDTBLToolStripMenuItem
        '
        Me.ADDTBLToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ADDTBLToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ADDTBLToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ADDTBLToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ADDTBLToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.NOTE16
        Me.ADDTBLToolStripMenuItem.Name = "ADDTBLToolStripMenuItem"
        Me.ADDTBLToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ADDTBLToolStripMenuItem.Text = "ADD TBL"
        Me.ADDTBLToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(213, 6)
        '
        'IMPORTDATAToolStripMenuItem
        '
        Me.IMPORTDATAToolStripMenuItem.BackgroundImage = CType(resources.GetObject("IMPORTDATAToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.IMPORTDATAToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IMPORTDATAToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IMPORTDATAToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.NOTE14
        Me.IMPORTDATAToolStripMenuItem.Name = "IMPORTDATAToolStripMenuItem"
        Me.IMPORTDATAToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.IMPORTDATAToolStripMenuItem.Text = "IMPORT DATA"
        Me.IMPORTDATAToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem10.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem10.Image = Global.EGramsevakPro.My.Resources.Resources.modifyIcon1
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem10.Text = "Modify Enty"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem9.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem9.Image = Global.EGramsevakPro.My.Resources.Resources.ModifyVillage
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem9.Text = "Modify Villages"
        '
        'AddVillageToolStripMenuItem
        '
        Me.AddVillageToolStripMenuItem.BackgroundImage = CType(resources.GetObject("AddVillageToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.AddVillageToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddVillageToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AddVillageToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.addIcon
        Me.AddVillageToolStripMenuItem.Name = "AddVillageToolStripMenuItem"
        Me.AddVillageToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.AddVillageToolStripMenuItem.Text = "Add Village"
        '
        'mnuAddEnglishVillages
        '
        Me.mnuAddEnglishVillages.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.mnuAddEnglishVillages.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mnuAddEnglishVillages.Image = Global.EGramsevakPro.My.Resources.Resources.AddButtonRed
        Me.mnuAddEnglishVillages.Name = "mnuAddEnglishVillages"
        Me.mnuAddEnglishVillages.Size = New System.Drawing.Size(216, 22)
        Me.mnuAddEnglishVillages.Text = "इंग्लिश नावे सेट करा"
        '
        'UpdateDBMobileToolStripMenuItem
        '
        Me.UpdateDBMobileToolStripMenuItem.Name = "UpdateDBMobileToolStripMenuItem"
        Me.UpdateDBMobileToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.UpdateDBMobileToolStripMenuItem.Text = "UpdateDBMobile"
        Me.UpdateDBMobileToolStripMenuItem.Visible = False
        '
        'IMPDATAFRMDBToolStripMenuItem
        '
        Me.IMPDATAFRMDBToolStripMenuItem.BackgroundImage = CType(resources.GetObject("IMPDATAFRMDBToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.IMPDATAFRMDBToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IMPDATAFRMDBToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IMPDATAFRMDBToolStripMenuItem.Name = "IMPDATAFRMDBToolStripMenuItem"
        Me.IMPDATAFRMDBToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.IMPDATAFRMDBToolStripMenuItem.Text = "IMP. DATA FRM DB"
        '
        'IMPORTDATAFRMDBToolStripMenuItem
        '
        Me.IMPORTDATAFRMDBToolStripMenuItem.Name = "IMPORTDATAFRMDBToolStripMenuItem"
        Me.IMPORTDATAFRMDBToolStripMenuItem.Size = New System.Drawing.Size(213, 6)
        '
        'UPDATEGPSETTINGToolStripMenuItem
        '
        Me.UPDATEGPSETTINGToolStripMenuItem.BackgroundImage = CType(resources.GetObject("UPDATEGPSETTINGToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.UPDATEGPSETTINGToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UPDATEGPSETTINGToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UPDATEGPSETTINGToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.updateGPSetting
        Me.UPDATEGPSETTINGToolStripMenuItem.Name = "UPDATEGPSETTINGToolStripMenuItem"
        Me.UPDATEGPSETTINGToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.UPDATEGPSETTINGToolStripMenuItem.Text = "UPDATE GP SETTING"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(213, 6)
        '
        'BACKUPDATAOnlinToolStripMenuItem
        '
        Me.BACKUPDATAOnlinToolStripMenuItem.BackgroundImage = CType(resources.GetObject("BACKUPDATAOnlinToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.BACKUPDATAOnlinToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BACKUPDATAOnlinToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BACKUPDATAOnlinToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.UpdateDB1
        Me.BACKUPDATAOnlinToolStripMenuItem.Name = "BACKUPDATAOnlinToolStripMenuItem"
        Me.BACKUPDATAOnlinToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.BACKUPDATAOnlinToolStripMenuItem.Text = "Online Data Backup"
        '
        'ToolUpdateApp
        '
        Me.ToolUpdateApp.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.ToolUpdateApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolUpdateApp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolUpdateApp.Image = Global.EGramsevakPro.My.Resources.Resources.UpdateIcon1
        Me.ToolUpdateApp.Name = "ToolUpdateApp"
        Me.ToolUpdateApp.Size = New System.Drawing.Size(216, 22)
        Me.ToolUpdateApp.Text = "Online Update"
        '
        'ChangeMalmtttaVarnanToolStripMenuItem
        '
        Me.ChangeMalmtttaVarnanToolStripMenuItem.Name = "ChangeMalmtttaVarnanToolStripMenuItem"
        Me.ChangeMalmtttaVarnanToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ChangeMalmtttaVarnanToolStripMenuItem.Text = "Change Malmatta Varnan"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.UpdateN9TableToolStripMenuItem, Me.mnuUpdateNamuna7PavtiTBL, Me.UpdateN9VasuliTableToolStripMenuItem, Me.ToolStripMenuItem12, Me.UpdateKhaliJagaIndexToolStripMenuItem, Me.UpdateSpecialPanikarToolStripMenuItem, Me.UpdateN9SPFieldsToolStripMenuItem, Me.UpdateWaterTaxNewToolStripMenuItem, Me.UpdateAppMalakErrToolStripMenuItem, Me.AddFormulaFieldToolStripMenuItem, Me.AddToolStripMenuItem, Me.ADDN7PAVTITBLToolStripMenuItem, Me.AddMarjinTableToolStripMenuItem, Me.N9DBNullErrorToolStripMenuItem, Me.N8DBNullErrorToolStripMenuItem, Me.SetIDToolStripMenuItem})
        Me.AboutToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AboutToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.UpdateDB1
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(84, 29)
        Me.AboutToolStripMenuItem.Text = "DB Tools"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.ToolStripMenuItem11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem11.Image = Global.EGramsevakPro.My.Resources.Resources.UpdateIcon3
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(226, 22)
        Me.ToolStripMenuItem11.Text = "Update N9 Table"
        '
        'UpdateN9TableToolStripMenuItem
        '
        Me.UpdateN9TableToolStripMenuItem.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.UpdateN9TableToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UpdateN9TableToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.GRAPH12
        Me.UpdateN9TableToolStripMenuItem.Name = "UpdateN9TableToolStripMenuItem"
        Me.UpdateN9TableToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UpdateN9TableToolStripMenuItem.Text = "Update Image Field"
        Me.UpdateN9TableToolStripMenuItem.Visible = False
        '
        'mnuUpdateNamuna7PavtiTBL
        '
        Me.mnuUpdateNamuna7PavtiTBL.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.mnuUpdateNamuna7PavtiTBL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mnuUpdateNamuna7PavtiTBL.Image = Global.EGramsevakPro.My.Resources.Resources.__TemplateIcon
        Me.mnuUpdateNamuna7PavtiTBL.Name = "mnuUpdateNamuna7PavtiTBL"
        Me.mnuUpdateNamuna7PavtiTBL.Size = New System.Drawing.Size(226, 22)
        Me.mnuUpdateNamuna7PavtiTBL.Text = "Update Namuna 7 Pavti Tbl"
        '
        'UpdateN9VasuliTableToolStripMenuItem
        '
        Me.UpdateN9VasuliTableToolStripMenuItem.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.UpdateN9VasuliTableToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UpdateN9VasuliTableToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.UpdateIcon
        Me.UpdateN9VasuliTableToolStripMenuItem.Name = "UpdateN9VasuliTableToolStripMenuItem"
        Me.UpdateN9VasuliTableToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UpdateN9VasuliTableToolStripMenuItem.Text = "Update N9 Vasuli Table"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(223, 6)
        '
        'UpdateKhaliJagaIndexToolStripMenuItem
        '
        Me.UpdateKhaliJagaIndexToolStripMenuItem.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bgArch7
        Me.UpdateKhaliJagaIndexToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UpdateKhaliJagaIndexToolStripMenuItem.Image = Global.EGramsevakPro.My.Resources.Resources.UpdateIcon3
        Me.UpdateKhaliJagaIndexToolStripMenuItem.Name = "UpdateKhaliJagaIndexToolStripMenuItem"
        Me.UpdateKhaliJagaIndexToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UpdateKhaliJagaIndexToolStripMenuItem.Text = "Update KhaliJaga&&Panikar"
        '
        'UpdateSpecialPanikarToolStripMenuItem
        '
        Me.UpdateSpecialPanikarToolStripMenuItem.Name = "UpdateSpecialPanikarToolStripMenuItem"
        Me.UpdateSpecialPanikarToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UpdateSpecialPanikarToolStripMenuItem.Text = "Update Special Panikar"
        Me.UpdateSpecialPanikarToolStripMenuItem.Visible = False
        '
        'UpdateN9SPFieldsToolStripMenuItem
        '
        Me.UpdateN9SPFieldsToolStripMenuItem.BackgroundImage = Global.EGramsevakPro.My.Resources.Resources.bg6
        Me.UpdateN9SPFieldsToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UpdateN9SPFieldsToolStripMenuItem.Name = "UpdateN9SPFieldsToolStripMenuItem"
        Me.UpdateN9SPFieldsToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UpdateN9SPFieldsToolStripMenuItem.Text = "Update N9 SP Fields"
        '
        'UpdateWaterTaxNewToolStripMenuItem
        '
        Me.UpdateWaterTaxNewToolStripMenuItem.Name = "UpdateWaterTaxNewToolStripMenuItem"
        Me.UpdateWaterTaxNewToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UpdateWaterTaxNewToolStripMenuItem.Text = "UpdateWaterTaxNew"
        '
        'UpdateAppMalakErrToolStripMenuItem
        '
        Me.UpdateAppMalakErrToolStripMenuItem.Name = "UpdateAppMalakErrToolStripMenuItem"
        Me.UpdateAppMalakErrToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UpdateAppMalakErrToolStripMenuItem.Text = "Update App_Malak Err"
        '
        'AddFormulaFieldToolStripMenuItem
        '
        Me.AddFormulaFieldToolStripMenuItem.Name = "AddFormulaFieldToolStripMenuItem"
        Me.AddFormulaFieldToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AddFormulaFieldToolStripMenuItem.Text = "Add Formula Field"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AddToolStripMenuItem.Text = "Add RounNumber Setting"
        '
        'ADDN7PAVTITBLToolStripMenuItem
        '
        Me.ADDN7PAVTITBLToolStripMenuItem.Name = "ADDN7PAVTITBLToolStripMenuItem"
        Me.ADDN7PAVTITBLToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ADDN7PAVTITBLToolStripMenuItem.Text = "ADD N7 PAVTI TBL"
        '
        'AddMarjinTableToolStripMenuItem
        '
        Me.AddMarjinTableToolStripMenuItem.Name = "AddMarjinTableToolStripMenuItem"
        Me.AddMarjinTableToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AddMarjinTableToolStripMenuItem.Text = "Add Marjin Table"
        '
        'N9DBNullErrorToolStripMenuItem
        '
        Me.N9DBNullErrorToolStripMenuItem.Name = "N9DBNullErrorToolStripMenuItem"
        Me.N9DBNullErrorToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.N9DBNullErrorToolStripMenuItem.Text = "N9 DBNull Error"
        '
        'N8DBNullErrorToolStripMenuItem
        '
        Me.N8DBNullErrorToolStripMenuItem.Name = "N8DBNullErrorToolStripMenuItem"
        Me.N8DBNullErrorToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.N8DBNullErrorToolStripMenuItem.Text = "N8 DBNull Error"
        '
        'SetIDToolStripMenuItem
        '
        Me.SetIDToolStripMenuItem.Name = "SetIDToolStripMenuItem"
        Me.SetIDToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.SetIDToolStripMenuItem.Text = "Set ID"
        Me.SetIDToolStripMenuItem.Visible = False
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(60, 29)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.BackgroundImage = CType(resources.GetObject("AboutToolStripMenuItem1.BackgroundImage"), System.Drawing.Image)
        Me.AboutToolStripMenuItem1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AboutToolStripMenuItem1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AboutToolStripMenuItem1.Image = CType(resources.GetObject("AboutToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Report1ToolStripMenuItem1, Me.Report2ToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(52, 29)
        Me.NewToolStripMenuItem.Text = "New..."
        Me.NewToolStripMenuItem.Visible = False
        '
        'Report1ToolStripMenuItem1
        '
        Me.Report1ToolStripMenuItem1.Name = "Report1ToolStripMenuItem1"
        Me.Report1ToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.Report1ToolStripMenuItem1.Text = "Report 1"
        '
        'Report2ToolStripMenuItem
        '
        Me.Report2ToolStripMenuItem.Name = "Report2ToolStripMenuItem"
        Me.Report2ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.Report2ToolStripMenuItem.Text = "Report 2"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(2, 755)
        Me.Panel2.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(2, 786)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1384, 2)
        Me.Panel3.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(1383, 33)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(3, 753)
        Me.Panel4.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(2, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1381, 2)
        Me.Panel1.TabIndex = 8
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Image = Global.EGramsevakPro.My.Resources.Resources.mdi_bg1
        Me.btnExit.Location = New System.Drawing.Point(1490, 43)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 10
        Me.btnExit.Text = "Exit"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.UseCompatibleTextRendering = True
        Me.btnExit.UseMnemonic = False
        Me.btnExit.UseVisualStyleBackColor = True
        Me.btnExit.Visible = False
        '
        'pnlSearch
        '
        Me.pnlSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlSearch.BackgroundImage = CType(resources.GetObject("pnlSearch.BackgroundImage"), System.Drawing.Image)
        Me.pnlSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlSearch.Controls.Add(Me.btnSearch)
        Me.pnlSearch.Controls.Add(Me.txtSerch)
        Me.pnlSearch.Controls.Add(Me.lblTotal)
        Me.pnlSearch.Controls.Add(Me.Label3)
        Me.pnlSearch.Controls.Add(Me.dg1)
        Me.pnlSearch.Controls.Add(Me.Label7)
        Me.pnlSearch.Controls.Add(Me.Panel7)
        Me.pnlSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlSearch.Location = New System.Drawing.Point(2, 35)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(250, 751)
        Me.pnlSearch.TabIndex = 13
        Me.pnlSearch.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.BackgroundImage = CType(resources.GetObject("btnSearch.BackgroundImage"), System.Drawing.Image)
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Navy
        Me.btnSearch.Location = New System.Drawing.Point(7, 183)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(237, 34)
        Me.btnSearch.TabIndex = 74
        Me.btnSearch.Text = " "
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtSerch
        '
        Me.txtSerch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSerch.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!)
        Me.txtSerch.Location = New System.Drawing.Point(6, 154)
        Me.txtSerch.Name = "txtSerch"
        Me.txtSerch.Size = New System.Drawing.Size(238, 27)
        Me.txtSerch.TabIndex = 73
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.AutoSize = True
        Me.lblTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(156, 729)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(17, 20)
        Me.lblTotal.TabIndex = 72
        Me.lblTotal.Text = "--"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(98, 733)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 20)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = ",dq.k"
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dg1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dg1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dg1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Kruti Dev 016", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.DefaultCellStyle = DataGridViewCellStyle3
        Me.dg1.EnableHeadersVisualStyles = False
        Me.dg1.GridColor = System.Drawing.Color.Red
        Me.dg1.Location = New System.Drawing.Point(6, 218)
        Me.dg1.MultiSelect = False
        Me.dg1.Name = "dg1"
        Me.dg1.RowHeadersVisible = False
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Red
        Me.dg1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(238, 511)
        Me.dg1.TabIndex = 70
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Kruti Dev 016", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(242, 25)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "uequk 'kks/kk"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel7.Controls.Add(Me.btnLoad)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.cmbNamunaType)
        Me.Panel7.Controls.Add(Me.cmbVillage)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Location = New System.Drawing.Point(3, 29)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(241, 123)
        Me.Panel7.TabIndex = 0
        '
        'btnLoad
        '
        Me.btnLoad.BackgroundImage = CType(resources.GetObject("btnLoad.BackgroundImage"), System.Drawing.Image)
        Me.btnLoad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoad.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ForeColor = System.Drawing.Color.Navy
        Me.btnLoad.Location = New System.Drawing.Point(5, 87)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(196, 34)
        Me.btnLoad.TabIndex = 16
        Me.btnLoad.Text = "MkVk yksM djk"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(7, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 20)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "uequk %"
        '
        'cmbNamunaType
        '
        Me.cmbNamunaType.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbNamunaType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNamunaType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbNamunaType.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNamunaType.FormattingEnabled = True
        Me.cmbNamunaType.Items.AddRange(New Object() {"uequk 8", "uequk 9", "uequk 9 d"})
        Me.cmbNamunaType.Location = New System.Drawing.Point(64, 57)
        Me.cmbNamunaType.Name = "cmbNamunaType"
        Me.cmbNamunaType.Size = New System.Drawing.Size(137, 28)
        Me.cmbNamunaType.TabIndex = 14
        '
        'cmbVillage
        '
        Me.cmbVillage.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(9, 24)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(192, 28)
        Me.cmbVillage.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(5, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "xko eksgkYyk %"
        '
        'pnlLine1
        '
        Me.pnlLine1.BackColor = System.Drawing.Color.Transparent
        Me.pnlLine1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLine1.Location = New System.Drawing.Point(252, 35)
        Me.pnlLine1.Name = "pnlLine1"
        Me.pnlLine1.Size = New System.Drawing.Size(0, 751)
        Me.pnlLine1.TabIndex = 14
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(585, 124)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'btnMinimize
        '
        Me.btnMinimize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMinimize.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMinimize.Image = Global.EGramsevakPro.My.Resources.Resources.mdi_bg1
        Me.btnMinimize.Location = New System.Drawing.Point(1409, 43)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.Size = New System.Drawing.Size(75, 23)
        Me.btnMinimize.TabIndex = 18
        Me.btnMinimize.Text = "Minimize"
        Me.btnMinimize.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMinimize.UseCompatibleTextRendering = True
        Me.btnMinimize.UseMnemonic = False
        Me.btnMinimize.UseVisualStyleBackColor = False
        Me.btnMinimize.Visible = False
        '
        'lblSoftwareTitle
        '
        Me.lblSoftwareTitle.BackColor = System.Drawing.Color.LightBlue
        Me.lblSoftwareTitle.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoftwareTitle.ForeColor = System.Drawing.Color.Navy
        Me.lblSoftwareTitle.Location = New System.Drawing.Point(581, 7)
        Me.lblSoftwareTitle.Name = "lblSoftwareTitle"
        Me.lblSoftwareTitle.Size = New System.Drawing.Size(284, 21)
        Me.lblSoftwareTitle.TabIndex = 11
        Me.lblSoftwareTitle.Text = "ई-ग्रामसेवक संगणक प्रणाली-३५.०६"
        Me.lblSoftwareTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(123, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(116, 28)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        Me.Panel5.Location = New System.Drawing.Point(1142, -2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(243, 35)
        Me.Panel5.TabIndex = 23
        '
        'timerBlink
        '
        Me.timerBlink.Interval = 500
        '
        'MDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1386, 788)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.lblSoftwareTitle)
        Me.Controls.Add(Me.btnMinimize)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pnlLine1)
        Me.Controls.Add(Me.pnlSearch)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDI"
        Me.Text = "e-Gramsevak :: Sample Systems, Springfield"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
