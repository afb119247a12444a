<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMalakMaster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMalakMaster))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnSetImg = New System.Windows.Forms.PictureBox()
        Me.btnCloseImg = New System.Windows.Forms.PictureBox()
        Me.btnSaveImg = New System.Windows.Forms.PictureBox()
        Me.btnShowImg = New System.Windows.Forms.PictureBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.ColID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDharakNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColWifeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColMobileNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbVillage = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSaveChanges = New System.Windows.Forms.Button()
        Me.btnSetID = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.lstNames = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.btnSetImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCloseImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSaveImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.btnSetImg)
        Me.Panel1.Controls.Add(Me.btnCloseImg)
        Me.Panel1.Controls.Add(Me.btnSaveImg)
        Me.Panel1.Controls.Add(Me.btnShowImg)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Controls.Add(Me.dg)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.cmbVillage)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(9, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(559, 685)
        Me.Panel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.Location = New System.Drawing.Point(0, 118)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(556, 2)
        Me.Panel3.TabIndex = 108
        '
        'btnSetImg
        '
        Me.btnSetImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSetImg.Image = CType(resources.GetObject("btnSetImg.Image"), System.Drawing.Image)
        Me.btnSetImg.Location = New System.Drawing.Point(44, 126)
        Me.btnSetImg.Name = "btnSetImg"
        Me.btnSetImg.Size = New System.Drawing.Size(144, 35)
        Me.btnSetImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSetImg.TabIndex = 107
        Me.btnSetImg.TabStop = False
        '
        'btnCloseImg
        '
        Me.btnCloseImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCloseImg.Image = CType(resources.GetObject("btnCloseImg.Image"), System.Drawing.Image)
        Me.btnCloseImg.Location = New System.Drawing.Point(344, 126)
        Me.btnCloseImg.Name = "btnCloseImg"
        Me.btnCloseImg.Size = New System.Drawing.Size(144, 35)
        Me.btnCloseImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCloseImg.TabIndex = 106
        Me.btnCloseImg.TabStop = False
        '
        'btnSaveImg
        '
        Me.btnSaveImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveImg.Image = CType(resources.GetObject("btnSaveImg.Image"), System.Drawing.Image)
        Me.btnSaveImg.Location = New System.Drawing.Point(194, 126)
        Me.btnSaveImg.Name = "btnSaveImg"
        Me.btnSaveImg.Size = New System.Drawing.Size(144, 35)
        Me.btnSaveImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnSaveImg.TabIndex = 105
        Me.btnSaveImg.TabStop = False
        '
        'btnShowImg
        '
        Me.btnShowImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowImg.Image = CType(resources.GetObject("btnShowImg.Image"), System.Drawing.Image)
        Me.btnShowImg.Location = New System.Drawing.Point(408, 73)
        Me.btnShowImg.Name = "btnShowImg"
        Me.btnShowImg.Size = New System.Drawing.Size(144, 35)
        Me.btnShowImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnShowImg.TabIndex = 103
        Me.btnShowImg.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label3)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(557, 69)
        Me.Panel17.TabIndex = 102
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(7, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(365, 53)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "या ठिकाणी नमुना ८ मधील मालकांचे नाव मास्टर मध्ये एड करता येतील"
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dg.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Indigo
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColID, Me.ColSR, Me.ColName, Me.colDharakNo, Me.ColWifeName, Me.ColMobileNumber})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg.DefaultCellStyle = DataGridViewCellStyle2
        Me.dg.EnableHeadersVisualStyles = False
        Me.dg.GridColor = System.Drawing.Color.Black
        Me.dg.Location = New System.Drawing.Point(3, 172)
        Me.dg.MultiSelect = False
        Me.dg.Name = "dg"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dg.RowHeadersVisible = False
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(551, 506)
        Me.dg.TabIndex = 33
        '
        'ColID
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.ColID.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColID.HeaderText = "DBID"
        Me.ColID.Name = "ColID"
        '
        'ColSR
        '
        Me.ColSR.HeaderText = "अ.क्र."
        Me.ColSR.Name = "ColSR"
        '
        'ColName
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColName.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColName.HeaderText = "मा. धारकाचे नाव"
        Me.ColName.Name = "ColName"
        '
        'colDharakNo
        '
        Me.colDharakNo.HeaderText = "धारक नंबर"
        Me.colDharakNo.Name = "colDharakNo"
        '
        'ColWifeName
        '
        Me.ColWifeName.HeaderText = "पत्नीचे नाव"
        Me.ColWifeName.Name = "ColWifeName"
        Me.ColWifeName.Visible = False
        '
        'ColMobileNumber
        '
        Me.ColMobileNumber.HeaderText = "मोबाईल नंबर"
        Me.ColMobileNumber.Name = "ColMobileNumber"
        Me.ColMobileNumber.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.Location = New System.Drawing.Point(1, 167)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(556, 2)
        Me.Panel2.TabIndex = 14
        '
        'cmbVillage
        '
        Me.cmbVillage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVillage.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVillage.FormattingEnabled = True
        Me.cmbVillage.Location = New System.Drawing.Point(139, 75)
        Me.cmbVillage.Name = "cmbVillage"
        Me.cmbVillage.Size = New System.Drawing.Size(249, 33)
        Me.cmbVillage.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 25)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "गाव / मोहोल्ला :"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSaveChanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveChanges.Location = New System.Drawing.Point(583, 205)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(86, 28)
        Me.btnSaveChanges.TabIndex = 35
        Me.btnSaveChanges.Text = "सेव्ह करा"
        Me.btnSaveChanges.UseVisualStyleBackColor = False
        Me.btnSaveChanges.Visible = False
        '
        'btnSetID
        '
        Me.btnSetID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSetID.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetID.Location = New System.Drawing.Point(570, 205)
        Me.btnSetID.Name = "btnSetID"
        Me.btnSetID.Size = New System.Drawing.Size(109, 28)
        Me.btnSetID.TabIndex = 34
        Me.btnSetID.Text = "क्रमांक सेट करा"
        Me.btnSetID.UseVisualStyleBackColor = False
        Me.btnSetID.Visible = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(583, 205)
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
        Me.btnShow.Location = New System.Drawing.Point(577, 205)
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(574, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(571, 619)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(270, 76)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "महत्वाची सूचना : या ठिकाणी नावे फक्त एकदाच सेव्ह करावी, परत केल्यास २ वेळा नावे सेव्ह होतील."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Kruti Dev 016", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(786, 378)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 20)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = ";k fBdk.kh uequk 8 e/khy ekydkaps uko ekLVj e/ks vWM djrk ;sbZy"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'FrmMalakMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(856, 696)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSetID)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lstNames)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmMalakMaster"
        Me.Text = "मालमत्ता धारक मास्टर"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.btnSetImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCloseImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSaveImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShowImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnSetID As System.Windows.Forms.Button
    Friend WithEvents btnSaveChanges As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDharakNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColWifeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColMobileNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSetImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnCloseImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnSaveImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnShowImg As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
