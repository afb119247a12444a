<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm8ARegister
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm8ARegister))
        Me.btnType1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnReg6_2 = New System.Windows.Forms.PictureBox()
        Me.btnReg6_1 = New System.Windows.Forms.PictureBox()
        Me.btnReg2N = New System.Windows.Forms.PictureBox()
        Me.btnReg1N = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnReg3N = New System.Windows.Forms.PictureBox()
        Me.btnReg2VisheshPaniImg = New System.Windows.Forms.PictureBox()
        Me.btnRegisterPrakar1Img = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnRajisterPrakar3VisheshPanikar = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnReg5_2 = New System.Windows.Forms.PictureBox()
        Me.btnReg5_1 = New System.Windows.Forms.PictureBox()
        Me.btnReg4_2 = New System.Windows.Forms.PictureBox()
        Me.btnReg4_1 = New System.Windows.Forms.PictureBox()
        Me.btnReg3 = New System.Windows.Forms.PictureBox()
        Me.btnReg2 = New System.Windows.Forms.PictureBox()
        Me.btnReg1 = New System.Windows.Forms.PictureBox()
        Me.lblRep = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnType3 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnType2 = New System.Windows.Forms.Button()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.PictureBox()
        Me.cbAll = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        CType(Me.btnReg6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg2N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg1N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg3N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg2VisheshPaniImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRegisterPrakar1Img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRajisterPrakar3VisheshPanikar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnReg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnType1
        '
        Me.btnType1.BackgroundImage = CType(resources.GetObject("btnType1.BackgroundImage"), System.Drawing.Image)
        Me.btnType1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnType1.ForeColor = System.Drawing.Color.Navy
        Me.btnType1.Location = New System.Drawing.Point(65, 735)
        Me.btnType1.Name = "btnType1"
        Me.btnType1.Size = New System.Drawing.Size(173, 54)
        Me.btnType1.TabIndex = 1
        Me.btnType1.Text = "नमुना ८ रजिस्टर प्रकार १"
        Me.btnType1.UseVisualStyleBackColor = True
        Me.btnType1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.btnReg6_2)
        Me.Panel1.Controls.Add(Me.btnReg6_1)
        Me.Panel1.Controls.Add(Me.btnReg2N)
        Me.Panel1.Controls.Add(Me.btnReg1N)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.btnReg3N)
        Me.Panel1.Controls.Add(Me.btnReg2VisheshPaniImg)
        Me.Panel1.Controls.Add(Me.btnRegisterPrakar1Img)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.btnRajisterPrakar3VisheshPanikar)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnReg5_2)
        Me.Panel1.Controls.Add(Me.btnReg5_1)
        Me.Panel1.Controls.Add(Me.btnReg4_2)
        Me.Panel1.Controls.Add(Me.btnReg4_1)
        Me.Panel1.Controls.Add(Me.btnReg3)
        Me.Panel1.Controls.Add(Me.btnReg2)
        Me.Panel1.Controls.Add(Me.btnReg1)
        Me.Panel1.Controls.Add(Me.lblRep)
        Me.Panel1.Location = New System.Drawing.Point(12, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(618, 511)
        Me.Panel1.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(473, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 25)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "६"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(287, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 25)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "६"
        '
        'btnReg6_2
        '
        Me.btnReg6_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg6_2.Image = CType(resources.GetObject("btnReg6_2.Image"), System.Drawing.Image)
        Me.btnReg6_2.Location = New System.Drawing.Point(324, 224)
        Me.btnReg6_2.Name = "btnReg6_2"
        Me.btnReg6_2.Size = New System.Drawing.Size(179, 61)
        Me.btnReg6_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg6_2.TabIndex = 111
        Me.btnReg6_2.TabStop = False
        '
        'btnReg6_1
        '
        Me.btnReg6_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg6_1.Image = CType(resources.GetObject("btnReg6_1.Image"), System.Drawing.Image)
        Me.btnReg6_1.Location = New System.Drawing.Point(139, 224)
        Me.btnReg6_1.Name = "btnReg6_1"
        Me.btnReg6_1.Size = New System.Drawing.Size(179, 61)
        Me.btnReg6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg6_1.TabIndex = 110
        Me.btnReg6_1.TabStop = False
        '
        'btnReg2N
        '
        Me.btnReg2N.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg2N.Image = CType(resources.GetObject("btnReg2N.Image"), System.Drawing.Image)
        Me.btnReg2N.Location = New System.Drawing.Point(233, 442)
        Me.btnReg2N.Name = "btnReg2N"
        Me.btnReg2N.Size = New System.Drawing.Size(179, 61)
        Me.btnReg2N.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg2N.TabIndex = 109
        Me.btnReg2N.TabStop = False
        '
        'btnReg1N
        '
        Me.btnReg1N.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg1N.Image = CType(resources.GetObject("btnReg1N.Image"), System.Drawing.Image)
        Me.btnReg1N.Location = New System.Drawing.Point(49, 442)
        Me.btnReg1N.Name = "btnReg1N"
        Me.btnReg1N.Size = New System.Drawing.Size(179, 61)
        Me.btnReg1N.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg1N.TabIndex = 108
        Me.btnReg1N.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 415)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 21)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "इतर साठी लागणारे प्रकार :"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(-2, 410)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(620, 2)
        Me.Panel4.TabIndex = 106
        '
        'btnReg3N
        '
        Me.btnReg3N.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg3N.Image = CType(resources.GetObject("btnReg3N.Image"), System.Drawing.Image)
        Me.btnReg3N.Location = New System.Drawing.Point(418, 442)
        Me.btnReg3N.Name = "btnReg3N"
        Me.btnReg3N.Size = New System.Drawing.Size(179, 61)
        Me.btnReg3N.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg3N.TabIndex = 105
        Me.btnReg3N.TabStop = False
        Me.btnReg3N.Visible = False
        '
        'btnReg2VisheshPaniImg
        '
        Me.btnReg2VisheshPaniImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg2VisheshPaniImg.Image = CType(resources.GetObject("btnReg2VisheshPaniImg.Image"), System.Drawing.Image)
        Me.btnReg2VisheshPaniImg.Location = New System.Drawing.Point(234, 343)
        Me.btnReg2VisheshPaniImg.Name = "btnReg2VisheshPaniImg"
        Me.btnReg2VisheshPaniImg.Size = New System.Drawing.Size(179, 61)
        Me.btnReg2VisheshPaniImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg2VisheshPaniImg.TabIndex = 104
        Me.btnReg2VisheshPaniImg.TabStop = False
        '
        'btnRegisterPrakar1Img
        '
        Me.btnRegisterPrakar1Img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegisterPrakar1Img.Image = CType(resources.GetObject("btnRegisterPrakar1Img.Image"), System.Drawing.Image)
        Me.btnRegisterPrakar1Img.Location = New System.Drawing.Point(50, 343)
        Me.btnRegisterPrakar1Img.Name = "btnRegisterPrakar1Img"
        Me.btnRegisterPrakar1Img.Size = New System.Drawing.Size(179, 61)
        Me.btnRegisterPrakar1Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnRegisterPrakar1Img.TabIndex = 103
        Me.btnRegisterPrakar1Img.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 308)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 21)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "विशेष पाणीकरासह :"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(-1, 303)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(620, 2)
        Me.Panel3.TabIndex = 101
        '
        'btnRajisterPrakar3VisheshPanikar
        '
        Me.btnRajisterPrakar3VisheshPanikar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRajisterPrakar3VisheshPanikar.Image = CType(resources.GetObject("btnRajisterPrakar3VisheshPanikar.Image"), System.Drawing.Image)
        Me.btnRajisterPrakar3VisheshPanikar.Location = New System.Drawing.Point(419, 343)
        Me.btnRajisterPrakar3VisheshPanikar.Name = "btnRajisterPrakar3VisheshPanikar"
        Me.btnRajisterPrakar3VisheshPanikar.Size = New System.Drawing.Size(179, 61)
        Me.btnRajisterPrakar3VisheshPanikar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnRajisterPrakar3VisheshPanikar.TabIndex = 100
        Me.btnRajisterPrakar3VisheshPanikar.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(477, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 25)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "५"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(290, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 25)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "५"
        '
        'btnReg5_2
        '
        Me.btnReg5_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg5_2.Image = CType(resources.GetObject("btnReg5_2.Image"), System.Drawing.Image)
        Me.btnReg5_2.Location = New System.Drawing.Point(324, 158)
        Me.btnReg5_2.Name = "btnReg5_2"
        Me.btnReg5_2.Size = New System.Drawing.Size(179, 61)
        Me.btnReg5_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg5_2.TabIndex = 97
        Me.btnReg5_2.TabStop = False
        '
        'btnReg5_1
        '
        Me.btnReg5_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg5_1.Image = CType(resources.GetObject("btnReg5_1.Image"), System.Drawing.Image)
        Me.btnReg5_1.Location = New System.Drawing.Point(139, 158)
        Me.btnReg5_1.Name = "btnReg5_1"
        Me.btnReg5_1.Size = New System.Drawing.Size(179, 61)
        Me.btnReg5_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg5_1.TabIndex = 96
        Me.btnReg5_1.TabStop = False
        '
        'btnReg4_2
        '
        Me.btnReg4_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg4_2.Image = CType(resources.GetObject("btnReg4_2.Image"), System.Drawing.Image)
        Me.btnReg4_2.Location = New System.Drawing.Point(324, 91)
        Me.btnReg4_2.Name = "btnReg4_2"
        Me.btnReg4_2.Size = New System.Drawing.Size(179, 61)
        Me.btnReg4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg4_2.TabIndex = 95
        Me.btnReg4_2.TabStop = False
        '
        'btnReg4_1
        '
        Me.btnReg4_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg4_1.Image = CType(resources.GetObject("btnReg4_1.Image"), System.Drawing.Image)
        Me.btnReg4_1.Location = New System.Drawing.Point(139, 91)
        Me.btnReg4_1.Name = "btnReg4_1"
        Me.btnReg4_1.Size = New System.Drawing.Size(179, 61)
        Me.btnReg4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg4_1.TabIndex = 94
        Me.btnReg4_1.TabStop = False
        '
        'btnReg3
        '
        Me.btnReg3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg3.Image = CType(resources.GetObject("btnReg3.Image"), System.Drawing.Image)
        Me.btnReg3.Location = New System.Drawing.Point(419, 14)
        Me.btnReg3.Name = "btnReg3"
        Me.btnReg3.Size = New System.Drawing.Size(179, 61)
        Me.btnReg3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg3.TabIndex = 93
        Me.btnReg3.TabStop = False
        '
        'btnReg2
        '
        Me.btnReg2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg2.Image = CType(resources.GetObject("btnReg2.Image"), System.Drawing.Image)
        Me.btnReg2.Location = New System.Drawing.Point(234, 14)
        Me.btnReg2.Name = "btnReg2"
        Me.btnReg2.Size = New System.Drawing.Size(179, 61)
        Me.btnReg2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg2.TabIndex = 92
        Me.btnReg2.TabStop = False
        '
        'btnReg1
        '
        Me.btnReg1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReg1.Image = CType(resources.GetObject("btnReg1.Image"), System.Drawing.Image)
        Me.btnReg1.Location = New System.Drawing.Point(50, 14)
        Me.btnReg1.Name = "btnReg1"
        Me.btnReg1.Size = New System.Drawing.Size(179, 61)
        Me.btnReg1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnReg1.TabIndex = 91
        Me.btnReg1.TabStop = False
        '
        'lblRep
        '
        Me.lblRep.AutoSize = True
        Me.lblRep.Location = New System.Drawing.Point(414, 118)
        Me.lblRep.Name = "lblRep"
        Me.lblRep.Size = New System.Drawing.Size(10, 13)
        Me.lblRep.TabIndex = 4
        Me.lblRep.Text = "-"
        Me.lblRep.Visible = False
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Purple
        Me.Button2.Location = New System.Drawing.Point(338, 792)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(220, 54)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "नमुना ८ रजिस्टर प्रकार ४ (भाग १)"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Purple
        Me.Button1.Location = New System.Drawing.Point(119, 792)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(220, 54)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "नमुना ८ रजिस्टर प्रकार ४ (भाग १)"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'btnType3
        '
        Me.btnType3.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnType3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnType3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnType3.ForeColor = System.Drawing.Color.Purple
        Me.btnType3.Location = New System.Drawing.Point(423, 735)
        Me.btnType3.Name = "btnType3"
        Me.btnType3.Size = New System.Drawing.Size(173, 54)
        Me.btnType3.TabIndex = 5
        Me.btnType3.Text = "नमुना ८ रजिस्टर प्रकार ३"
        Me.btnType3.UseVisualStyleBackColor = True
        Me.btnType3.Visible = False
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(244, 852)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(173, 54)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "बंद करा"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'btnType2
        '
        Me.btnType2.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnType2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnType2.ForeColor = System.Drawing.Color.Purple
        Me.btnType2.Location = New System.Drawing.Point(244, 735)
        Me.btnType2.Name = "btnType2"
        Me.btnType2.Size = New System.Drawing.Size(173, 54)
        Me.btnType2.TabIndex = 2
        Me.btnType2.Text = "नमुना ८ रजिस्टर प्रकार २"
        Me.btnType2.UseVisualStyleBackColor = True
        Me.btnType2.Visible = False
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(169, 63)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(248, 28)
        Me.cmbVillage.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Kruti Dev 016", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 25)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "xko @ eksgkYyk %"
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label1)
        Me.Panel17.Location = New System.Drawing.Point(-2, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(939, 55)
        Me.Panel17.TabIndex = 100
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Kruti Dev 016", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 39)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "uequk 8 jft""Vj"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(633, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(304, 629)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 101
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Location = New System.Drawing.Point(12, 611)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(618, 72)
        Me.Panel2.TabIndex = 103
        '
        'btnClose
        '
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(199, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(179, 61)
        Me.btnClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnClose.TabIndex = 103
        Me.btnClose.TabStop = False
        '
        'cbAll
        '
        Me.cbAll.AutoSize = True
        Me.cbAll.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAll.Location = New System.Drawing.Point(423, 67)
        Me.cbAll.Name = "cbAll"
        Me.cbAll.Size = New System.Drawing.Size(98, 22)
        Me.cbAll.TabIndex = 115
        Me.cbAll.Text = "पूर्ण प्रिंट करा"
        Me.cbAll.UseVisualStyleBackColor = True
        '
        'frm8ARegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(937, 687)
        Me.Controls.Add(Me.cbAll)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnType3)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.cmbVillage)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnType1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnType2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frm8ARegister"
        Me.Text = "नमुना ८ रजिस्टर प्रिंट"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.btnReg6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg2N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg1N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg3N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg2VisheshPaniImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRegisterPrakar1Img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRajisterPrakar3VisheshPanikar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnReg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnType1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnType2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblRep As System.Windows.Forms.Label
    Friend WithEvents cmbVillage As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnType3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg4_2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg4_1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg5_2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg5_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbAll As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnRajisterPrakar3VisheshPanikar As System.Windows.Forms.PictureBox
    Friend WithEvents btnRegisterPrakar1Img As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg2VisheshPaniImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg2N As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg1N As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnReg3N As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnReg6_2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReg6_1 As System.Windows.Forms.PictureBox
End Class
