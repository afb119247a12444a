Partial Class frmReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport))
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnMargins = New System.Windows.Forms.Button()
        Me.pnlSearch = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.btnSaveMarjinImg = New System.Windows.Forms.PictureBox()
        Me.lblPgeSize = New System.Windows.Forms.Label()
        Me.btnExitSearchImg = New System.Windows.Forms.PictureBox()
        Me.btnResetImg = New System.Windows.Forms.PictureBox()
        Me.btnSetImg = New System.Windows.Forms.PictureBox()
        Me.cbMarjins = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBottom = New System.Windows.Forms.TextBox()
        Me.txtTop = New System.Windows.Forms.TextBox()
        Me.txtRight = New System.Windows.Forms.TextBox()
        Me.btnExitSearch = New System.Windows.Forms.Button()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtLeft = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dlgPrint = New System.Windows.Forms.PrintDialog()
        Me.btnPrintImg = New System.Windows.Forms.PictureBox()
        Me.btnExit = New System.Windows.Forms.PictureBox()
        Me.pnlSearch.SuspendLayout()
        CType(Me.btnSaveMarjinImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExitSearchImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnResetImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSetImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrintImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowGroupTreeButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(740, 528)
        Me.CrystalReportViewer1.TabIndex = 3
        Me.CrystalReportViewer1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnClose.Location = New System.Drawing.Point(820, 7)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(739, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnMargins
        '
        Me.btnMargins.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMargins.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMargins.Location = New System.Drawing.Point(495, 4)
        Me.btnMargins.Name = "btnMargins"
        Me.btnMargins.Size = New System.Drawing.Size(75, 23)
        Me.btnMargins.TabIndex = 6
        Me.btnMargins.Text = "मार्जिन्स"
        Me.btnMargins.UseVisualStyleBackColor = False
        Me.btnMargins.Visible = False
        '
        'pnlSearch
        '
        Me.pnlSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSearch.BackColor = System.Drawing.Color.Silver
        Me.pnlSearch.BackgroundImage = CType(resources.GetObject("pnlSearch.BackgroundImage"), System.Drawing.Image)
        Me.pnlSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSearch.Controls.Add(Me.lblMsg)
        Me.pnlSearch.Controls.Add(Me.btnSaveMarjinImg)
        Me.pnlSearch.Controls.Add(Me.lblPgeSize)
        Me.pnlSearch.Controls.Add(Me.btnExitSearchImg)
        Me.pnlSearch.Controls.Add(Me.btnResetImg)
        Me.pnlSearch.Controls.Add(Me.btnSetImg)
        Me.pnlSearch.Controls.Add(Me.cbMarjins)
        Me.pnlSearch.Controls.Add(Me.Label4)
        Me.pnlSearch.Controls.Add(Me.btnReset)
        Me.pnlSearch.Controls.Add(Me.Label3)
        Me.pnlSearch.Controls.Add(Me.Label2)
        Me.pnlSearch.Controls.Add(Me.Label1)
        Me.pnlSearch.Controls.Add(Me.txtBottom)
        Me.pnlSearch.Controls.Add(Me.txtTop)
        Me.pnlSearch.Controls.Add(Me.txtRight)
        Me.pnlSearch.Controls.Add(Me.btnExitSearch)
        Me.pnlSearch.Controls.Add(Me.btnSet)
        Me.pnlSearch.Controls.Add(Me.Label8)
        Me.pnlSearch.Controls.Add(Me.txtLeft)
        Me.pnlSearch.Controls.Add(Me.Panel1)
        Me.pnlSearch.Location = New System.Drawing.Point(401, 33)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(333, 132)
        Me.pnlSearch.TabIndex = 31
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMsg.Location = New System.Drawing.Point(125, 110)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(125, 15)
        Me.lblMsg.TabIndex = 133
        Me.lblMsg.Text = "--"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSaveMarjinImg
        '
        Me.btnSaveMarjinImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveMarjinImg.Image = CType(resources.GetObject("btnSaveMarjinImg.Image"), System.Drawing.Image)
        Me.btnSaveMarjinImg.Location = New System.Drawing.Point(255, 98)
        Me.btnSaveMarjinImg.Name = "btnSaveMarjinImg"
        Me.btnSaveMarjinImg.Size = New System.Drawing.Size(71, 30)
        Me.btnSaveMarjinImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSaveMarjinImg.TabIndex = 130
        Me.btnSaveMarjinImg.TabStop = False
        '
        'lblPgeSize
        '
        Me.lblPgeSize.AutoSize = True
        Me.lblPgeSize.BackColor = System.Drawing.Color.Transparent
        Me.lblPgeSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPgeSize.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPgeSize.Location = New System.Drawing.Point(5, 110)
        Me.lblPgeSize.Name = "lblPgeSize"
        Me.lblPgeSize.Size = New System.Drawing.Size(72, 13)
        Me.lblPgeSize.TabIndex = 122
        Me.lblPgeSize.Text = "Page Size :"
        '
        'btnExitSearchImg
        '
        Me.btnExitSearchImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExitSearchImg.Image = CType(resources.GetObject("btnExitSearchImg.Image"), System.Drawing.Image)
        Me.btnExitSearchImg.Location = New System.Drawing.Point(297, 2)
        Me.btnExitSearchImg.Name = "btnExitSearchImg"
        Me.btnExitSearchImg.Size = New System.Drawing.Size(31, 26)
        Me.btnExitSearchImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExitSearchImg.TabIndex = 121
        Me.btnExitSearchImg.TabStop = False
        '
        'btnResetImg
        '
        Me.btnResetImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnResetImg.Image = CType(resources.GetObject("btnResetImg.Image"), System.Drawing.Image)
        Me.btnResetImg.Location = New System.Drawing.Point(255, 63)
        Me.btnResetImg.Name = "btnResetImg"
        Me.btnResetImg.Size = New System.Drawing.Size(71, 30)
        Me.btnResetImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnResetImg.TabIndex = 120
        Me.btnResetImg.TabStop = False
        '
        'btnSetImg
        '
        Me.btnSetImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSetImg.Image = CType(resources.GetObject("btnSetImg.Image"), System.Drawing.Image)
        Me.btnSetImg.Location = New System.Drawing.Point(257, 31)
        Me.btnSetImg.Name = "btnSetImg"
        Me.btnSetImg.Size = New System.Drawing.Size(71, 30)
        Me.btnSetImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSetImg.TabIndex = 119
        Me.btnSetImg.TabStop = False
        '
        'cbMarjins
        '
        Me.cbMarjins.AutoSize = True
        Me.cbMarjins.BackColor = System.Drawing.Color.Red
        Me.cbMarjins.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbMarjins.FlatAppearance.BorderSize = 2
        Me.cbMarjins.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.cbMarjins.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Cyan
        Me.cbMarjins.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbMarjins.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMarjins.Location = New System.Drawing.Point(6, 7)
        Me.cbMarjins.Name = "cbMarjins"
        Me.cbMarjins.Size = New System.Drawing.Size(15, 14)
        Me.cbMarjins.TabIndex = 40
        Me.cbMarjins.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(27, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 20)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "या ठिकाणी पेग च्या मर्जीन सेट कराव्या "
        '
        'btnReset
        '
        Me.btnReset.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.Navy
        Me.btnReset.Location = New System.Drawing.Point(263, 262)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 31)
        Me.btnReset.TabIndex = 38
        Me.btnReset.Text = "रिसेट करा"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(122, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Bottom :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(122, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 16)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Top :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 16)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Right"
        '
        'txtBottom
        '
        Me.txtBottom.BackColor = System.Drawing.Color.White
        Me.txtBottom.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBottom.Location = New System.Drawing.Point(182, 65)
        Me.txtBottom.Name = "txtBottom"
        Me.txtBottom.Size = New System.Drawing.Size(66, 28)
        Me.txtBottom.TabIndex = 34
        Me.txtBottom.Text = "0"
        '
        'txtTop
        '
        Me.txtTop.BackColor = System.Drawing.Color.White
        Me.txtTop.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTop.Location = New System.Drawing.Point(183, 35)
        Me.txtTop.Name = "txtTop"
        Me.txtTop.Size = New System.Drawing.Size(64, 28)
        Me.txtTop.TabIndex = 33
        Me.txtTop.Text = "0"
        '
        'txtRight
        '
        Me.txtRight.BackColor = System.Drawing.Color.White
        Me.txtRight.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRight.Location = New System.Drawing.Point(52, 65)
        Me.txtRight.Name = "txtRight"
        Me.txtRight.Size = New System.Drawing.Size(66, 28)
        Me.txtRight.TabIndex = 32
        Me.txtRight.Text = "0"
        '
        'btnExitSearch
        '
        Me.btnExitSearch.BackColor = System.Drawing.Color.Red
        Me.btnExitSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExitSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitSearch.ForeColor = System.Drawing.Color.White
        Me.btnExitSearch.Location = New System.Drawing.Point(300, 231)
        Me.btnExitSearch.Name = "btnExitSearch"
        Me.btnExitSearch.Size = New System.Drawing.Size(32, 32)
        Me.btnExitSearch.TabIndex = 31
        Me.btnExitSearch.Text = "X"
        Me.btnExitSearch.UseVisualStyleBackColor = False
        Me.btnExitSearch.Visible = False
        '
        'btnSet
        '
        Me.btnSet.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnSet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.ForeColor = System.Drawing.Color.Navy
        Me.btnSet.Location = New System.Drawing.Point(263, 231)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(75, 31)
        Me.btnSet.TabIndex = 30
        Me.btnSet.Text = "सेट करा"
        Me.btnSet.UseVisualStyleBackColor = True
        Me.btnSet.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Left"
        '
        'txtLeft
        '
        Me.txtLeft.BackColor = System.Drawing.Color.White
        Me.txtLeft.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLeft.Location = New System.Drawing.Point(51, 35)
        Me.txtLeft.Name = "txtLeft"
        Me.txtLeft.Size = New System.Drawing.Size(66, 28)
        Me.txtLeft.TabIndex = 1
        Me.txtLeft.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(331, 30)
        Me.Panel1.TabIndex = 132
        '
        'dlgPrint
        '
        Me.dlgPrint.UseEXDialog = True
        '
        'btnPrintImg
        '
        Me.btnPrintImg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintImg.Image = CType(resources.GetObject("btnPrintImg.Image"), System.Drawing.Image)
        Me.btnPrintImg.Location = New System.Drawing.Point(585, 2)
        Me.btnPrintImg.Name = "btnPrintImg"
        Me.btnPrintImg.Size = New System.Drawing.Size(71, 30)
        Me.btnPrintImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintImg.TabIndex = 116
        Me.btnPrintImg.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(662, 2)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(71, 30)
        Me.btnExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExit.TabIndex = 117
        Me.btnExit.TabStop = False
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(740, 528)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnPrintImg)
        Me.Controls.Add(Me.pnlSearch)
        Me.Controls.Add(Me.btnMargins)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmReport"
        Me.Text = "frmReport"
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        CType(Me.btnSaveMarjinImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExitSearchImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnResetImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSetImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrintImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnMargins As System.Windows.Forms.Button
    Friend WithEvents pnlSearch As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBottom As System.Windows.Forms.TextBox
    Friend WithEvents txtTop As System.Windows.Forms.TextBox
    Friend WithEvents txtRight As System.Windows.Forms.TextBox
    Friend WithEvents btnExitSearch As System.Windows.Forms.Button
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtLeft As System.Windows.Forms.TextBox

End Class
