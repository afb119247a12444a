<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNamuna8TaxRegister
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNamuna8TaxRegister))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnAddVillageImg = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.ColDBID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colLambiRundi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColBhogwatdar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColMalmattaVarnan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTotalTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnDeleteImg = New System.Windows.Forms.PictureBox()
        Me.btnExitImg = New System.Windows.Forms.PictureBox()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel17.SuspendLayout()
        CType(Me.btnAddVillageImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDeleteImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.White
        Me.btnAdd.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.btnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAdd.ForeColor = System.Drawing.Color.Navy
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.Location = New System.Drawing.Point(590, 342)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(139, 45)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "समाविष्ठ करा"
        Me.btnAdd.UseVisualStyleBackColor = False
        Me.btnAdd.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label8)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(835, 36)
        Me.Panel17.TabIndex = 105
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(7, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(825, 32)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "कर आकारणी नोंदवही (Tax Assessment Register(नमुना ८)मधील गावठाण योजनेसाठी आवश्यक असलेला " &
    "डाटा"
        '
        'btnAddVillageImg
        '
        Me.btnAddVillageImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddVillageImg.Image = CType(resources.GetObject("btnAddVillageImg.Image"), System.Drawing.Image)
        Me.btnAddVillageImg.Location = New System.Drawing.Point(872, 104)
        Me.btnAddVillageImg.Name = "btnAddVillageImg"
        Me.btnAddVillageImg.Size = New System.Drawing.Size(98, 32)
        Me.btnAddVillageImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnAddVillageImg.TabIndex = 112
        Me.btnAddVillageImg.TabStop = False
        Me.btnAddVillageImg.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.dg1)
        Me.Panel1.Location = New System.Drawing.Point(0, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(833, 461)
        Me.Panel1.TabIndex = 106
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        Me.dg1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColDBID, Me.ColSR, Me.colLambiRundi, Me.ColName, Me.ColBhogwatdar, Me.ColMalmattaVarnan, Me.ColTotalTax})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.DefaultCellStyle = DataGridViewCellStyle2
        Me.dg1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg1.EnableHeadersVisualStyles = False
        Me.dg1.Location = New System.Drawing.Point(0, 0)
        Me.dg1.Name = "dg1"
        Me.dg1.RowHeadersVisible = False
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(831, 459)
        Me.dg1.TabIndex = 0
        '
        'ColDBID
        '
        Me.ColDBID.HeaderText = "अ.क्र."
        Me.ColDBID.Name = "ColDBID"
        Me.ColDBID.ReadOnly = True
        Me.ColDBID.Visible = False
        '
        'ColSR
        '
        Me.ColSR.HeaderText = "मालमत्ता क्रमांक"
        Me.ColSR.Name = "ColSR"
        Me.ColSR.ReadOnly = True
        '
        'colLambiRundi
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLambiRundi.DefaultCellStyle = DataGridViewCellStyle3
        Me.colLambiRundi.HeaderText = "लांबी X रुंदी"
        Me.colLambiRundi.Name = "colLambiRundi"
        '
        'ColName
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColName.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColName.HeaderText = "एकूण क्षेत्रफळ"
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        Me.ColName.Width = 150
        '
        'ColBhogwatdar
        '
        Me.ColBhogwatdar.HeaderText = "मालकाचे नाव"
        Me.ColBhogwatdar.Name = "ColBhogwatdar"
        Me.ColBhogwatdar.ReadOnly = True
        '
        'ColMalmattaVarnan
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColMalmattaVarnan.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColMalmattaVarnan.HeaderText = "भोगवटा दाराचे नाव"
        Me.ColMalmattaVarnan.Name = "ColMalmattaVarnan"
        Me.ColMalmattaVarnan.ReadOnly = True
        '
        'ColTotalTax
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Kruti Dev 016", 8.999999!)
        Me.ColTotalTax.DefaultCellStyle = DataGridViewCellStyle6
        Me.ColTotalTax.HeaderText = "मालमत्तेचे वर्णन"
        Me.ColTotalTax.Name = "ColTotalTax"
        Me.ColTotalTax.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 20)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "गाव/मोहोल्ला नाव :"
        '
        'btnDeleteImg
        '
        Me.btnDeleteImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteImg.Image = CType(resources.GetObject("btnDeleteImg.Image"), System.Drawing.Image)
        Me.btnDeleteImg.Location = New System.Drawing.Point(509, 2)
        Me.btnDeleteImg.Name = "btnDeleteImg"
        Me.btnDeleteImg.Size = New System.Drawing.Size(146, 40)
        Me.btnDeleteImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnDeleteImg.TabIndex = 116
        Me.btnDeleteImg.TabStop = False
        '
        'btnExitImg
        '
        Me.btnExitImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExitImg.Image = CType(resources.GetObject("btnExitImg.Image"), System.Drawing.Image)
        Me.btnExitImg.Location = New System.Drawing.Point(662, 2)
        Me.btnExitImg.Name = "btnExitImg"
        Me.btnExitImg.Size = New System.Drawing.Size(146, 40)
        Me.btnExitImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExitImg.TabIndex = 117
        Me.btnExitImg.TabStop = False
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(124, 5)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(226, 28)
        Me.cmbVillage.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(356, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(146, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 118
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.cmbVillage)
        Me.Panel2.Controls.Add(Me.btnExitImg)
        Me.Panel2.Controls.Add(Me.btnDeleteImg)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(1, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(831, 48)
        Me.Panel2.TabIndex = 119
        '
        'FrmNamuna8TaxRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(835, 596)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnAddVillageImg)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.btnAdd)
        Me.Name = "FrmNamuna8TaxRegister"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel17.ResumeLayout(False)
        CType(Me.btnAddVillageImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDeleteImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExitImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnAdd As Button
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents btnAddVillageImg As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents dg1 As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents btnDeleteImg As PictureBox
    Friend WithEvents btnExitImg As PictureBox
    Friend WithEvents cmbVillage As ComboBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ColDBID As DataGridViewTextBoxColumn
    Friend WithEvents ColSR As DataGridViewTextBoxColumn
    Friend WithEvents colLambiRundi As DataGridViewTextBoxColumn
    Friend WithEvents ColName As DataGridViewTextBoxColumn
    Friend WithEvents ColBhogwatdar As DataGridViewTextBoxColumn
    Friend WithEvents ColMalmattaVarnan As DataGridViewTextBoxColumn
    Friend WithEvents ColTotalTax As DataGridViewTextBoxColumn
End Class
